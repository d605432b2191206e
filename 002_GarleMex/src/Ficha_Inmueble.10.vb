' Handles part of the property record form: renaming stored documents, launching a scanner,
' filling an embedded web map, deleting the property, checking the cadastral reference, opening
' the mortgage calculator, and loading the owner, tenant and buyer lists. A document rename runs
' in three steps: the button fills and shows an inline text box, Enter in that box builds the new
' name, and Renombra_un_Documento applies it to the local copy and to the web service.
' Numero_de_Inmueble_al_Abrir is the property's record number in the local random-access file, and
' 0 means the record has not been saved yet. Every service call sends PEDIDO_NUMERO and
' CLAVE_LARGA_PEDIDO. Field edits set the shared GUARDAR flag. Client and owner links are strings
' of 8-digit record numbers, read by the Listar_ routines and rebuilt by the Carga_Referencias_
' functions.
Imports System.IO
Imports DevExpress.XtraScheduler
Imports DevExpress.XtraScheduler.Native
Imports DevExpress.XtraRichEdit
Imports DevExpress.XtraRichEdit.API.Native
Imports DevExpress.XtraEditors
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Controls
Imports System.Drawing.Printing
Imports System.Windows.Forms
Imports Rebex.Net
Imports Rebex.IO.Compression

Partial Public Class Ficha_Inmueble
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Renames the document chosen in NombreInicialDocumento to Nombre_Fichero_Renombrado. The
    ''' rename is applied to the local cached file first and then on the server. If the server does
    ''' not answer "OK", the local rename is undone. The inline rename box is hidden on every path
    ''' out.
    ''' </summary>
    Private Sub Renombra_un_Documento()
        Dim NFU As String
        Dim NF_Reload As String
        Dim NF_Reload_Oracle As String
        Dim Resultado As Integer
        ' Records whether this call changed the local file, so that only a change it made is
        ' rolled back after a server failure.
        Dim Renombrado_Local As Boolean = False

        Dim Reload As New Servicio_LorleTor_Documentos.Service_Documentos
        Reload.Url = URL_Servicios_Documentos

        '-------------------------------------------------------------------------------
        ' Selecciono un Documento de la lista
        '-------------------------------------------------------------------------------
        NFU = NombreInicialDocumento

        ' Si no he cambiado nada no tiene sentido seguir
        '-----------------------------------------------
        If NFU = Trim(Nombre_Fichero_Renombrado) Then
            ' The name was not changed, so nothing is renamed and the server is not called.
            TextBox_Rename_Docu.Visible = False
            Exit Sub
        End If

        ' Confirmo el Cambio
        '---------------------
        Resultado = MsgBox("¿Está seguro de querer modificar el nombre de este Documento?" & vbCr & "Documento : " & NFU & vbCr & "Por este otro : " & Nombre_Fichero_Renombrado, MsgBoxStyle.YesNo + MsgBoxStyle.Question + MsgBoxStyle.DefaultButton2, "Modificar nombre Documento")
        ' DefaultButton2 makes No the default, so pressing Enter cancels the rename.
        If Resultado = MsgBoxResult.No Then
            TextBox_Rename_Docu.Visible = False
            Exit Sub
        End If


        ' The local file is renamed only when the old file exists and no file already has the new
        ' name. In every other case the local cache is left alone, but the server rename still
        ' goes ahead.
        If File.Exists(RUTA_LOCAL_Documentos & "\" & Numero_Registro_Documento & Tipo_Registro_Documento & NFU) = True Then
            If File.Exists(RUTA_LOCAL_Documentos & "\" & Numero_Registro_Documento & Tipo_Registro_Documento & Nombre_Fichero_Renombrado) = False Then
                ' Rename here is the Visual Basic runtime file rename. Local files carry the
                ' record number and type as a prefix before the visible name.
                Rename(RUTA_LOCAL_Documentos & "\" & Numero_Registro_Documento & Tipo_Registro_Documento & NFU, RUTA_LOCAL_Documentos & "\" & Numero_Registro_Documento & Tipo_Registro_Documento & Nombre_Fichero_Renombrado)
                Renombrado_Local = True
            End If
        End If

        ' Ejecuto la renombrada del Fichero
        '----------------------------------
        Nombre_Fichero_Corto = NFU

        ' The service identifies the document by its prefixed name. The ".zip" suffix is added to
        ' build Nombre_Fichero and then removed again for the call.
        NFU = Numero_Registro_Documento & Tipo_Registro_Documento & NFU & ".zip"
        Nombre_Fichero = NFU
        ' Removes the four characters of ".zip" that were just added. For a visible name
        ' "Contrato.pdf" and a prefix P, NFU is "PContrato.pdf.zip" and NF_Reload_Oracle is
        ' "PContrato.pdf", which is also the original local file name.
        NF_Reload_Oracle = Mid(NFU, 1, Len(NFU) - 4)
        NF_Reload = Numero_Registro_Documento & Tipo_Registro_Documento & Nombre_Fichero_Renombrado

        ' SinRegistro chooses which service method is called. Both methods take the same arguments
        ' and return a status string.
        If SinRegistro = False Then
            NFU = Reload.Modifica_Nombre_Documento_C2(PEDIDO_NUMERO, CLAVE_LARGA_PEDIDO, "D", NF_Reload_Oracle, NF_Reload)
        Else
            NFU = Reload.Modifica_Nombre_Documento_C2_SinRegistro(PEDIDO_NUMERO, CLAVE_LARGA_PEDIDO, "D", NF_Reload_Oracle, NF_Reload)
        End If


        If NFU = "OK" Then
            ' Reloads the document list so that it shows the new name from the server.
            Lista_Documentos()
        Else
            ' Puts the local file back under its original prefixed name. This is done only if this
            ' call renamed it.
            If Renombrado_Local Then Rename(RUTA_LOCAL_Documentos & "\" & NF_Reload, RUTA_LOCAL_Documentos & "\" & NF_Reload_Oracle)
            MsgBox("No se ha podido modificar el Documento", MsgBoxStyle.Exclamation, "Sin Modificación")
        End If

        TextBox_Rename_Docu.Visible = False

    End Sub
    ''' <summary>
    ''' Pressing Enter commits a video rename. The typed base name gets the last four characters of
    ''' the original video name, so its extension is kept.
    ''' </summary>
    Private Sub TextBox_Rename_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox_Rename.KeyPress
        If e.KeyChar = Chr(13) Then
            Nombre_Fichero_Renombrado = TextBox_Rename.Text & Microsoft.VisualBasic.Right(NombreInicialVideo, 4)
            ' Lets pending window messages run before the rename starts.
            System.Windows.Forms.Application.DoEvents()
            Renombra_un_Video()
        End If
    End Sub

    ''' <summary>
    ''' Starts a document rename. It takes the first selected list row, stores its name as the
    ''' original, and shows the name without its extension for editing. Nothing happens when no row
    ''' is selected.
    ''' </summary>
    Private Sub Button_ModificarNombreDocumento_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_ModificarNombreDocumento.Click
        Dim NF As String
        Dim I As Integer

        Dim Reload As New Servicio_LorleTor_Documentos.Service_Documentos
        Reload.Url = URL_Servicios_Documentos

        ' Busca el Fichero que he seleccionado
        '-------------------------------------
        NF = ""
        For I = 0 To ListView1.Items.Count - 1
            If ListView1.Items(I).Selected = True Then
                ' Column 1 of the document list holds the file name.
                NF = ListView1.Items(I).SubItems.Item(1).Text
                Exit For
            End If
        Next
        If NF = "" Then
            Exit Sub
        End If

        NF = Limpia(NF)
        NF = Trim(NF)
        ' The cleaned name becomes the reference that Renombra_un_Documento compares against and
        ' that the Enter handler takes the extension from.
        NombreInicialDocumento = NF


        ' Removes the last four characters, assuming a dot and a three-letter extension. For
        ' example, "Contrato.pdf" is shown as "Contrato". The name must be at least four
        ' characters long.
        TextBox_Rename_Docu.Text = Mid(NF, 1, Len(NF) - 4)
        TextBox_Rename_Docu.Visible = True

    End Sub
    Private Sub TextBox_Rename_Docu_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox_Rename_Docu.KeyPress
        If e.KeyChar = Chr(13) Then
            ' Adds the original extension back to the edited base name. Typing "Escritura" for
            ' "Contrato.pdf" gives "Escritura.pdf".
            Nombre_Fichero_Renombrado = TextBox_Rename_Docu.Text & Microsoft.VisualBasic.Right(NombreInicialDocumento, 4)
            System.Windows.Forms.Application.DoEvents()
            Renombra_un_Documento()
        End If
    End Sub

    Private Sub ListView1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListView1.SelectedIndexChanged

    End Sub

    Private Sub SimpleButton_EscanearFoto_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton_EscanearFoto.Click

    End Sub

    ''' <summary>
    ''' Launches the external scanning program for this property and starts the timer that waits for
    ''' the scanned document. The property must be saved first so that the scan can be tied to its
    ''' record number.
    ''' </summary>
    Private Sub Button__EscanearDocumento_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button__EscanearDocumento.Click
        If Numero_de_Inmueble_al_Abrir = 0 Then
            MsgBox("Antes de poder escanear un Documento para este Inmueble es necesario que se guarde", MsgBoxStyle.Information, "Ficha de Inmueble no Guardada")
            Exit Sub
        End If

        ' The scanner program is looked for beside this one.
        If File.Exists(Path.Combine(My.Application.Info.DirectoryPath, "EscanearDocumentos.exe")) = False Then
            MsgBox("La aplicación para utilizar el Scaner no está instalada, por favor contacte con el departamento técnico en el 900 00 00 00", MsgBoxStyle.Information, "Falta Aplicación de Scan")
            Exit Sub
        End If

        ' Deletes any end marker left by an earlier scan before the scanner starts and the wait
        ' timer is enabled. A marker found after this point was therefore written after this
        ' launch.
        If File.Exists("C:\LorleTorCloud\Documentos\Scan\Documento_Escaneado\FIN_Documento_ESCANEADO.dat") = True Then
            File.Delete("C:\LorleTorCloud\Documentos\Scan\Documento_Escaneado\FIN_Documento_ESCANEADO.dat")
        End If

        ' Each folder level of the scan output path is created if it is missing, so the scanner
        ' has somewhere to write.
        If Directory.Exists("C:\LorleTorCloud\Documentos") = False Then
            Directory.CreateDirectory("C:\LorleTorCloud\Documentos")
        End If

        If Directory.Exists("C:\LorleTorCloud\Documentos\Scan") = False Then
            Directory.CreateDirectory("C:\LorleTorCloud\Documentos\Scan")
        End If

        If Directory.Exists("C:\LorleTorCloud\Documentos\Scan\Documento_Escaneado") = False Then
            Directory.CreateDirectory("C:\LorleTorCloud\Documentos\Scan\Documento_Escaneado")
        End If

        Process.Start(Path.Combine(My.Application.Info.DirectoryPath, "EscanearDocumentos.exe"))
        ' The wait timer is switched on only after the scanner process has been started.
        Timer_EsperandoDocumentoScaneado.Enabled = True
    End Sub

    ''' <summary>
    ''' Runs once: it switches itself off, puts the form's address into the page's "address" field,
    ''' and clicks "Boton1" on the page.
    ''' </summary>
    Private Sub Timer_Map_Web_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer_Map_Web.Tick
        Dim direccion As String
        Timer_Map_Web.Enabled = False

        ' The address is built from street, number, town and province, with the country added at
        ' the end so the map search stays in that country.
        direccion = TextBox_Situacion_Calle.Text & ", " & TextBox_Situacion_Numero.Text & ", " & TextBox_Situacion_Localidad.Text & ", " & TextBox_Situacion_Provincia.Text & ", " & "Spain"
        ' If the page does not have the expected elements, the error is ignored so the form keeps
        ' working without a map result.
        On Error Resume Next
        WebBrowser1.Document.GetElementById("address").SetAttribute("value", direccion)
        WebBrowser1.Document.GetElementById("Boton1").InvokeMember("Click")
        On Error GoTo 0
    End Sub

    ''' <summary>
    ''' Only the first completed page load starts the address timer. Later loads, such as one caused
    ''' by the simulated button click, do not fill the address again.
    ''' </summary>
    Private Sub WebBrowser1_DocumentCompleted(ByVal sender As System.Object, ByVal e As System.Windows.Forms.WebBrowserDocumentCompletedEventArgs) Handles WebBrowser1.DocumentCompleted
        If Primera_VisualMapaWeb = False Then
            Primera_VisualMapaWeb = True
            Timer_Map_Web.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Deletes the property on the server first. Only after the server answers "OK" is the local
    ''' record marked as deleted and the form closed.
    ''' </summary>
    Private Sub Button_BorrarInmueble_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_BorrarInmueble.Click
        Dim result As String
        Dim Referencia As String

        If Numero_de_Inmueble_al_Abrir = 0 Then
            MsgBox("Este Inmueble no se ha guardado todavia, por lo tanto no se puede borrar, salga sin guardar", MsgBoxStyle.Information, "Inmueble no guardado")
            Exit Sub
        End If

        If MsgBox("¿Desea Realmente borrar este Inmueble?", MsgBoxStyle.YesNo + MsgBoxStyle.Question + MsgBoxStyle.DefaultButton2, "Borrar Inmueble") = MsgBoxResult.No Then
            Exit Sub
        End If


        ' The server reference is the record number as eight digits with leading zeros. For
        ' example, 37 becomes "00000037".
        Referencia = Numero_de_Inmueble_al_Abrir.ToString.Trim.PadLeft(8, "0")


        Dim reload As New Servicio_LorleTor.Service1
        reload.Url = URL_Servicios

        result = reload.Inmuebles01_DEL(PEDIDO_NUMERO, CLAVE_LARGA_PEDIDO, Referencia, "D")

        If result = "OK" Then
            ' The local record is marked too, as every list reads the local file.
            Dim Inmueble As New Estructura_Inmueble01
            ' The record is read and written back in place at its own record number. Only the
            ' BORRADO field is changed, so the record stays in the file with a deleted mark.
            Dim Fichero As Integer = FreeFile()
            FileOpen(Fichero, Ruta & "Data\Inmuebles01.dat", OpenMode.Random, OpenAccess.ReadWrite, OpenShare.Shared, Len(Inmueble))
            FileGet(Fichero, Inmueble, Numero_de_Inmueble_al_Abrir)
            Inmueble.BORRADO = BORRADO_SI
            FilePut(Fichero, Inmueble, Numero_de_Inmueble_al_Abrir)
            FileClose(Fichero)
            MsgBox("El Inmueble ha sido BORRADO con EXITO", MsgBoxStyle.Information, "INMUEBLE BORRADO")
            Me.Close()
        Else
            MsgBox("Este Inmueble no se ha podido Borrar", MsgBoxStyle.Information, "Inmueble NO borrado")
        End If

    End Sub

    Private Sub CheckBox_Caracteristicas_CocinaAmueblada_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_Caracteristicas_CocinaAmueblada.CheckedChanged
        GUARDAR = True
    End Sub

    ''' <summary>
    ''' The advertising-page tooltip is kept on screen for 30 seconds while the mouse is over the
    ''' image. MouseLeave sets the delay back to 1 second.
    ''' </summary>
    Private Sub PictureBox16_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox16.MouseEnter
        ToolTipController1.SetTitle(PictureBox16, "Pulse para editar el Folleto Publcitario")
        ToolTipController1.AutoPopDelay = 30000
        ToolTipController1.Active = True
    End Sub

    Private Sub PictureBox16_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox16.MouseHover
        ToolTipController1.SetTitle(PictureBox16, "Pulse para editar el Folleto Publcitario")
        ToolTipController1.Active = True
    End Sub

    Private Sub PictureBox16_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox16.MouseLeave
        ToolTipController1.AutoPopDelay = 1000
    End Sub

    ''' <summary>
    ''' Opens the advertising page editor as a separate window, using layout model 1 and the current
    ''' sale or rental status.
    ''' </summary>
    Private Sub PictureBox16_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox16.Click
        Me.Cursor = Cursors.WaitCursor
        NumeroModelo_PaginaPublicitaria = 1
        Dim Pagina_Publicitaria As New Pagina_Publicitaria
        Pagina_Publicitaria.StartPosition = FormStartPosition.CenterScreen
        Pagina_Publicitaria.Venta_o_Alquiler = Venta_o_Alquiler
        Pagina_Publicitaria.Show()
        Me.Cursor = Cursors.Default

    End Sub
    ''' <summary>
    ''' Venta_o_Alquiler is updated even while the form is loading values (NoModifica). Only user
    ''' changes mark the record as needing a save.
    ''' </summary>
    Private Sub ComboBox_situacion_Inmueble_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox_situacion_Inmueble.SelectedIndexChanged
        Venta_o_Alquiler = ComboBox_situacion_Inmueble.Text
        If NoModifica = True Then
            Exit Sub
        End If
        GUARDAR = True
    End Sub

    ''' <summary>
    ''' Asks the server which record already owns the typed cadastral reference. The background is
    ''' reset to white first, so a corrected value clears an earlier red warning.
    ''' </summary>
    Private Sub TextBox_ReferenciaCatastral_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_ReferenciaCatastral.LostFocus
        Dim Resultado As String

        Dim reload As New Servicio_LorleTor.Service1
        reload.Url = URL_Servicios

        TextBox_ReferenciaCatastral.BackColor = Color.White


        Resultado = reload.Buscar_Indice(PEDIDO_NUMERO, CLAVE_LARGA_PEDIDO, "Inmueble_Referencia_Catastral", TextBox_ReferenciaCatastral.Text.Trim, "D")


        ' An empty reply means no record uses this reference. A reply equal to this property's own
        ' record number is not treated as a duplicate.
        If Resultado <> "" Then
            If Val(Resultado) <> Numero_de_Inmueble_al_Abrir Then
                MsgBox("La Referencia Catastral ya existe, por favor sustituya la referencia por otra", MsgBoxStyle.Information, "Referencia Catastral Repetida")
                TextBox_ReferenciaCatastral.BackColor = Color.Salmon
            End If
        End If
    End Sub
    Private Sub TextBox_ReferenciaCatastral_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_ReferenciaCatastral.TextChanged

        GUARDAR = True

    End Sub

    Private Sub TextBox_ReferenciaInmobiliaria_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_ReferenciaInmobiliaria.TextChanged

        GUARDAR = True


    End Sub

    ''' <summary>
    ''' Opens the mortgage calculator and fills it with this form's loan amount, annual interest and
    ''' number of years.
    ''' </summary>
    Private Sub SimpleButton4_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton4.Click
        Dim I As Integer

        Dim Calculo_Hipoteca As New Calculo_Hipoteca
        Calculo_Hipoteca.StartPosition = FormStartPosition.CenterScreen
        Calculo_Hipoteca.Show()

        ' Traigo datos
        '-------------
        Calculo_Hipoteca.Text_Capital.Text = TextBox_Venta_Hipoteca.Text
        Calculo_Hipoteca.Text_Capital.Text = TextBox_Venta_Hipoteca.Text.Trim
        Calculo_Hipoteca.Text_InteresAnua.Text = TextBox_InteresAnual_Hipoteca.Text.Trim
        Calculo_Hipoteca.Text_NumeroAños.Text = TextBox_NumeroAños_Hipoteca.Text.Trim

        ' Selects the payments-per-year entry whose text matches this form's value. If no entry
        ' matches, the calculator's current selection is kept.
        For I = 0 To Calculo_Hipoteca.Combo_PagosAnuales.Properties.Items.Count - 1
            If Calculo_Hipoteca.Combo_PagosAnuales.Properties.Items(I).ToString.Trim = TextBox_PagosAnuales_Hipoteca.Text.Trim Then
                Calculo_Hipoteca.Combo_PagosAnuales.SelectedIndex = I
                Exit For
            End If
        Next


        ' Gives the calculator a reference back to this form.
        Calculo_Hipoteca.Tag = Me


    End Sub
    Private Sub TextBox_Propietario_CIF_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        GUARDAR = True
    End Sub

    ''' <summary>
    ''' Fills the tenant list from the property's REFERENCIA_CLIENTES_ALQUILAN field. Each
    ''' 8-character slot holds a client record number, and the client's name is read from the local
    ''' client file.
    ''' </summary>
    Public Sub Listar_Arrendatarios()
        Dim Registro_Cliente As Modulo_Clientes.Estructura_Clientes01
        Dim Inmueble As Modulo_Inmuebles.Estructura_Inmueble01
        Dim REFERENCIA As Integer
        Dim I As Integer
        Dim Fichero As String

        ListView_Lista_Arrendatarios.Items.Clear()
        ' ----- Datos de Clientes ------
        Fichero = RUTA_LOCAL & "\Data\Clientes01.dat"
        ' FreeFile is called again after each FileOpen, so the client file and the property file
        ' get different file numbers.
        Dim Fichero_Transmitir01 As Integer = FreeFile()
        FileClose(Fichero_Transmitir01)

        FileOpen(Fichero_Transmitir01, Fichero, OpenMode.Random, OpenAccess.ReadWrite, OpenShare.Shared, Len(Registro_Cliente))

        ' ----- Datos de Inmuebles -----
        Fichero = Ruta & "Data\Inmuebles01.dat"

        Dim Fichero_Inmuebles01 As Integer = FreeFile()
        FileClose(Fichero_Inmuebles01)

        FileOpen(Fichero_Inmuebles01, Fichero, OpenMode.Random, OpenAccess.ReadWrite, OpenShare.Shared, Len(Inmueble))

        ' The record number must lie between 1 and the number of whole records in the file, which
        ' is the file length divided by the record length.
        If Numero_de_Inmueble_al_Abrir > 0 And Numero_de_Inmueble_al_Abrir <= LOF(Fichero_Inmuebles01) / Len(Inmueble) Then

            ' lo Leo
            ' ------
            FileGet(Fichero_Inmuebles01, Inmueble, Numero_de_Inmueble_al_Abrir)

            ' Reads the field in 8-character steps. For "0000001200000045" followed by blanks, it
            ' reads clients 12 and 45, then stops at the first blank slot because Val gives 0. It
            ' also stops at the first number beyond the end of the client file.
            For I = 1 To Len(Inmueble.REFERENCIA_CLIENTES_ALQUILAN) Step 8
                REFERENCIA = CInt(Val(Mid(Inmueble.REFERENCIA_CLIENTES_ALQUILAN, I, 8)))
                If REFERENCIA > 0 And REFERENCIA <= LOF(Fichero_Transmitir01) / Len(Registro_Cliente) Then
                    FileGet(Fichero_Transmitir01, Registro_Cliente, REFERENCIA)

                    ' Lo pongo en el Control
                    '-----------------------
                    Dim LI As ListViewItem = ListView_Lista_Arrendatarios.Items.Add(Registro_Cliente.Nombre_Apellidos.Trim)
                    ' Column 1 keeps the client record number so that
                    ' Carga_Referencias_ClientesAlquilaron can rebuild the field from the list.
                    LI.SubItems.Add(REFERENCIA.ToString.Trim)
                    LI = Nothing
                Else
                    Exit For
                End If
            Next
        End If

        FileClose(Fichero_Transmitir01)
        FileClose(Fichero_Inmuebles01)
    End Sub
    ''' <summary>
    ''' Fills the buyer list in the same way from REFERENCIA_CLIENTES_COMPRAR. Reading stops at the
    ''' first empty slot or at the first number outside the client file.
    ''' </summary>
    Public Sub Listar_Compradores()
        Dim Registro_Cliente As Modulo_Clientes.Estructura_Clientes01
        Dim Inmueble As Modulo_Inmuebles.Estructura_Inmueble01
        Dim REFERENCIA As Integer
        Dim I As Integer
        Dim Fichero As String

        ListView_Lista_Compradores.Items.Clear()
        ' ----- Datos de Clientes ------
        Fichero = RUTA_LOCAL & "\Data\Clientes01.dat"
        Dim Fichero_Transmitir01 As Integer = FreeFile()
        FileClose(Fichero_Transmitir01)

        FileOpen(Fichero_Transmitir01, Fichero, OpenMode.Random, OpenAccess.ReadWrite, OpenShare.Shared, Len(Registro_Cliente))

        ' ----- Datos de Inmuebles -----
        Fichero = Ruta & "Data\Inmuebles01.dat"

        Dim Fichero_Inmuebles01 As Integer = FreeFile()
        FileClose(Fichero_Inmuebles01)

        FileOpen(Fichero_Inmuebles01, Fichero, OpenMode.Random, OpenAccess.ReadWrite, OpenShare.Shared, Len(Inmueble))

        If Numero_de_Inmueble_al_Abrir > 0 And Numero_de_Inmueble_al_Abrir <= LOF(Fichero_Inmuebles01) / Len(Inmueble) Then

            ' lo Leo
            ' ------
            FileGet(Fichero_Inmuebles01, Inmueble, Numero_de_Inmueble_al_Abrir)

            For I = 1 To Len(Inmueble.REFERENCIA_CLIENTES_COMPRAR) Step 8
                REFERENCIA = CInt(Val(Mid(Inmueble.REFERENCIA_CLIENTES_COMPRAR, I, 8)))
                If REFERENCIA > 0 And REFERENCIA <= LOF(Fichero_Transmitir01) / Len(Registro_Cliente) Then
                    FileGet(Fichero_Transmitir01, Registro_Cliente, REFERENCIA)

                    ' Lo pongo en el Control
                    '-----------------------
                    Dim LI As ListViewItem = ListView_Lista_Compradores.Items.Add(Registro_Cliente.Nombre_Apellidos.Trim)
                    ' Column 1 keeps the record number that Carga_Referencias_ClientesCompraron
                    ' reads back.
                    LI.SubItems.Add(REFERENCIA.ToString.Trim)
                    LI = Nothing
                Else
                    Exit For
                End If
            Next
        End If

        FileClose(Fichero_Transmitir01)
        FileClose(Fichero_Inmuebles01)
    End Sub
    Public Sub xxx_Listar_Interesados()
    End Sub

    ''' <summary>
    ''' Fills the owner list from the property's REFERENCIA_PROPIETARIO field, reading the owners
    ''' file. Registro_Cliente holds the property record here, not a client.
    ''' </summary>
    Private Sub Listar_Propietarios()
        Dim Registro_Cliente As Modulo_Inmuebles.Estructura_Inmueble01
        Dim Propietarios As Modulo_Propietarios.Estructura_Propietario01
        Dim REFERENCIA_CLIENTE As Integer
        Dim I As Integer
        Dim Fichero As String


        ListView_ListaPropietarios.Items.Clear()

        ' ----- Datos de Clientes ------ 
        Fichero = RUTA_LOCAL & "\Data\Propietarios01.dat"

        Dim Fichero_Transmitir01 As Integer = FreeFile()
        FileClose(Fichero_Transmitir01)

        FileOpen(Fichero_Transmitir01, Fichero, OpenMode.Random, OpenAccess.ReadWrite, OpenShare.Shared, Len(Propietarios))

        ' ----- Datos de Inmuebles -----
        Fichero = Ruta & "Data\Inmuebles01.dat"

        Dim Fichero_Inmuebles01 As Integer = FreeFile()
        FileClose(Fichero_Inmuebles01)

        FileOpen(Fichero_Inmuebles01, Fichero, OpenMode.Random, OpenAccess.ReadWrite, OpenShare.Shared, Len(Registro_Cliente))

        If Numero_de_Inmueble_al_Abrir > 0 And Numero_de_Inmueble_al_Abrir <= LOF(Fichero_Inmuebles01) / Len(Registro_Cliente) Then

            ' lo Leo
            ' ------
            FileGet(Fichero_Inmuebles01, Registro_Cliente, Numero_de_Inmueble_al_Abrir)

            ' Uses the same 8-character slots as the client lists. The first empty slot or
            ' out-of-range number ends the list.
            For I = 1 To Len(Registro_Cliente.REFERENCIA_PROPIETARIO) Step 8
                REFERENCIA_CLIENTE = CInt(Val(Mid(Registro_Cliente.REFERENCIA_PROPIETARIO, I, 8)))
                If REFERENCIA_CLIENTE > 0 And REFERENCIA_CLIENTE <= LOF(Fichero_Transmitir01) / Len(Propietarios) Then
                    FileGet(Fichero_Transmitir01, Propietarios, REFERENCIA_CLIENTE)

                    ' Lo pongo en el Control
                    '-----------------------
                    Dim LI As ListViewItem = ListView_ListaPropietarios.Items.Add(Propietarios.Nombre_Apellidos.Trim)
                    ' Each row has the name, then the NIF, then the record number in column 2.
                    ' Carga_Referencias_Propietarios reads column 2.
                    LI.SubItems.Add(Propietarios.Nif.Trim)
                    LI.SubItems.Add(REFERENCIA_CLIENTE.ToString.Trim)
                    LI = Nothing
                Else
                    Exit For
                End If
            Next
        End If

        FileClose(Fichero_Transmitir01)
        FileClose(Fichero_Inmuebles01)
        ' Forces the newly filled list to repaint straight away.
        Me.Refresh()
        Application.DoEvents()
    End Sub
    ''' <summary>
    ''' Rebuilds the owner reference field from the list. Each column 2 value is zero-padded to 8
    ''' digits, and the result is padded with spaces to 400 characters, which is 50 slots. For
    ''' example, owners 5 and 120 give "0000000500000120" followed by 384 spaces. PadRight does not
    ''' shorten, so more than 50 owners gives a longer string.
    ''' </summary>
    Private Function Carga_Referencias_Propietarios() As String
        Carga_Referencias_Propietarios = ""
        Dim I As Integer
        For I = 0 To ListView_ListaPropietarios.Items.Count - 1
            Carga_Referencias_Propietarios = Carga_Referencias_Propietarios & ListView_ListaPropietarios.Items.Item(I).SubItems(2).Text.Trim.PadLeft(8, "0")
        Next
        Carga_Referencias_Propietarios = Carga_Referencias_Propietarios.PadRight(400, " ")
        Exit Function
    End Function
    ''' <summary>
    ''' Rebuilds the tenant reference field from column 1 of the tenant list, in the same 8-digit,
    ''' 400-character layout that Listar_Arrendatarios reads.
    ''' </summary>
    Private Function Carga_Referencias_ClientesAlquilaron() As String
        Carga_Referencias_ClientesAlquilaron = ""

        Dim I As Integer
        For I = 0 To ListView_Lista_Arrendatarios.Items.Count - 1

            Carga_Referencias_ClientesAlquilaron = Carga_Referencias_ClientesAlquilaron & ListView_Lista_Arrendatarios.Items.Item(I).SubItems(1).Text.Trim.PadLeft(8, "0")

        Next
        Carga_Referencias_ClientesAlquilaron = Carga_Referencias_ClientesAlquilaron.PadRight(400, " ")

    End Function
    ''' <summary>
    ''' Rebuilds the buyer reference field from column 1 of the buyer list, in the same layout that
    ''' Listar_Compradores reads.
    ''' </summary>
    Private Function Carga_Referencias_ClientesCompraron() As String
        Carga_Referencias_ClientesCompraron = ""

        Dim I As Integer
        For I = 0 To ListView_Lista_Compradores.Items.Count - 1

            Carga_Referencias_ClientesCompraron = Carga_Referencias_ClientesCompraron & ListView_Lista_Compradores.Items.Item(I).SubItems(1).Text.Trim.PadLeft(8, "0")

        Next
        Carga_Referencias_ClientesCompraron = Carga_Referencias_ClientesCompraron.PadRight(400, " ")

    End Function
    Private Function xxx_Carga_Referencias_ClientesInteresados() As String

    End Function
    ''' <summary>
    ''' Checks Lista_Clientes_Arrendatarios on each tick until it holds a reference string. The list
    ''' is then loaded and the property saved once.
    ''' </summary>
    Private Sub Timer_Arrendatarios_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer_Arrendatarios.Tick
        If Lista_Clientes_Arrendatarios = "" Then Exit Sub

        ' The timer is switched off before the work starts, so another tick cannot run the load
        ' and save a second time.
        Timer_Arrendatarios.Enabled = False
        CADENA_Clientes_ALQUILER_REFERENCIAS = Lista_Clientes_Arrendatarios
        Carga_Arrendatarios_en_Lista(CADENA_Clientes_ALQUILER_REFERENCIAS)
        ' Clears the shared string, so a later start of the timer waits for a new selection
        ' instead of reusing this one.
        Lista_Clientes_Arrendatarios = ""
        ' Saves by calling the save button's handler directly, so the new tenant links are stored.
        Button_GuardarInmueble_Click(Button_GuardarInmueble, EventArgs.Empty)

    End Sub
    ''' <summary>
    ''' Checks Lista_Clientes_Compradores on each tick until it holds a reference string. It then
    ''' loads the buyer list, clears the string and saves, in the same order as the tenant timer.
    ''' </summary>
    Private Sub Timer_Compradores_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer_Compradores.Tick
        If Lista_Clientes_Compradores = "" Then Exit Sub

        Timer_Compradores.Enabled = False
        CADENA_Clientes_VENTAS_REFERENCIAS = Lista_Clientes_Compradores
        Carga_Compradores_en_Lista(CADENA_Clientes_VENTAS_REFERENCIAS)
        Lista_Clientes_Compradores = ""
        Button_GuardarInmueble_Click(Button_GuardarInmueble, EventArgs.Empty)

    End Sub

End Class
