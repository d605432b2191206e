' Gestion_Herramientas' members that its code calls and no file held, and its jobs: the zones and
' client groups (Data\Zonas_GruposClientes.dat), the property types (Data\Tipos_de_Inmuebles.dat),
' the agency's document templates and the contract types they are taken from (FTP), the e-mail
' account of the user (Data\ConfiguracionEmails<user>.dat) and the agency's data (its card).
Imports System.IO
Imports Rebex.Net

Partial Public Class Gestion_Herramientas

    ''' <summary>
    ''' Rebuilt by Carga_Zonas_y_Grupos on each load and bound to the two grids. The new-zone and
    ''' new-group buttons add rows to these same tables, so the tables must exist before either
    ''' button is used.
    ''' </summary>
    Dim Tabla_Zonas As DataTable
    Dim Tabla_Grupos As DataTable
    ''' <summary>
    ''' Holds the name selected when a rename starts. TextBox1_KeyPress takes both the extension and
    ''' the old server path from it, so it must keep that name until Enter is pressed.
    ''' </summary>
    Dim NombreInicialDocumento As String

    Private Sub Gestion_Herramientas_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' The logo is copied into a new Bitmap inside the Using block. An image made by
        ' Image.FromStream needs its stream open for its whole life, and the copy is what lets the
        ' stream be closed here while the picture box goes on showing the logo.
        If File.Exists("C:\LorleTorCloud\LOGOTIPO.JPG") Then
            Dim IMAGEN As New FileStream("C:\LorleTorCloud\LOGOTIPO.JPG", FileMode.Open, FileAccess.Read)
            Using Imagen_Leida As System.Drawing.Image = System.Drawing.Image.FromStream(IMAGEN)
                PictureBox4.Image = New System.Drawing.Bitmap(Imagen_Leida)
            End Using
            IMAGEN.Close()
        End If

        ' Order matters on a first run: the system property types are written to an empty file
        ' before Carga_Tipos_de_Inmuebles reads it, so the grid shows them at once. The last two
        ' calls ask the data service for lists, so this load waits on the network.
        Carga_Configuracion_EMail()
        Crea_Tipos_de_Inmuebles_del_Sistema()
        Carga_Tipos_de_Inmuebles()
        Carga_Zonas_y_Grupos()
        Carga_Tipos_de_Contratos()
        Carga_Documentos_Inmobiliaria()
    End Sub

    Private Sub Button_DatosInmobiliaria_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_DatosInmobiliaria.Click
        ' The agency's card opens modeless, and this form goes on without waiting for it to close.
        Dim Ficha As New Ficha_Inmobiliaria
        Ficha.StartPosition = FormStartPosition.CenterScreen
        Ficha.Show()
    End Sub

#Region "Zonas y Grupos de Clientes"
    ''' <summary>
    ''' A zone or a client group in its record of Data\Zonas_GruposClientes.dat (registro 0: a new
    ''' one, after the last) and on the data service. Answers "" or what went wrong.
    ''' </summary>
    Private Function Guarda_Zona_o_Grupo(ByVal Datos As Estructura_Zonas_GruposClientes, ByVal registro As Integer) As String
        ' The file is random-access with records of Len(Datos) bytes, so record n starts at (n -
        ' 1) times that length.
        Dim Fichero As Integer = FreeFile()
        FileOpen(Fichero, RUTA_LOCAL & "\Data\Zonas_GruposClientes.dat", OpenMode.Random, OpenAccess.ReadWrite, OpenShare.Shared, Len(Datos))
        ' Registro 0 becomes one past the current count. With 5 records in the file, the new one
        ' is written as record 6 and the file grows by one record.
        If registro = 0 Then registro = CInt(LOF(Fichero) / Len(Datos)) + 1
        FilePut(Fichero, Datos, registro)
        FileClose(Fichero)

        ' The local structure is copied field by field into the data service's own structure type,
        ' which the proxy call takes. A field added to one structure has to be copied here as
        ' well.
        Dim Servidor As New Servicio_LorleTor.Estructura_Zonas_GruposClientes With {
            .Zonas = Datos.Zonas, .Zonas_Visible = Datos.Zonas_Visible, .Zonas_BORRADO = Datos.Zonas_BORRADO,
            .Grupos_Clientes = Datos.Grupos_Clientes, .Grupos_Clientes_Visible = Datos.Grupos_Clientes_Visible,
            .Grupos_Clientes_BORRADO = Datos.Grupos_Clientes_BORRADO, .Vacio = Datos.Vacio}
        Dim Servicio As New Servicio_LorleTor.Service1
        Servicio.Url = URL_Servicios
        ' The record number travels as 8 digits, so record 12 is sent as "00000012". Any answer
        ' but "OK" is reported to the caller, but the local record written above stays.
        If Servicio.Zonas_GruposClientes_Put(PEDIDO_NUMERO, CLAVE_LARGA_PEDIDO, registro.ToString.PadLeft(8, "0"c), Servidor, "D") <> "OK" Then
            Return "No se ha podido guardar en el Servidor Cloud"
        End If
        Return ""
    End Function

    ''' <summary>
    ''' Zones and client groups share one record layout and one file, so both savers write the same
    ''' way. Which fields are filled decides what the record holds.
    ''' </summary>
    Private Function Guardar_Zonas(ByVal DatosZonas As Estructura_Zonas_GruposClientes, ByVal registro As Integer) As String
        Return Guarda_Zona_o_Grupo(DatosZonas, registro)
    End Function

    Private Function Guardar_Grupos_Clientes(ByVal DatosZonas As Estructura_Zonas_GruposClientes, ByVal registro As Integer) As String
        Return Guarda_Zona_o_Grupo(DatosZonas, registro)
    End Function

    ' The zones and the groups not deleted, each in its grid.
    Private Sub Carga_Zonas_y_Grupos()
        Dim Datos As Estructura_Zonas_GruposClientes
        Dim Fichero As Integer = FreeFile()

        Tabla_Zonas = New DataTable
        Tabla_Zonas.Columns.Add("Zonas")
        Tabla_Zonas.Columns.Add("Zonas_Visible")
        Tabla_Grupos = New DataTable
        Tabla_Grupos.Columns.Add("Grupos_Clientes")
        Tabla_Grupos.Columns.Add("Grupos_Clientes_Visible")

        FileOpen(Fichero, RUTA_LOCAL & "\Data\Zonas_GruposClientes.dat", OpenMode.Random, OpenAccess.ReadWrite, OpenShare.Shared, Len(Datos))
        ' Int before CInt keeps whole records only, so a trailing partial record is not read.
        For Registro = 1 To CInt(Int(LOF(Fichero) / Len(Datos)))
            FileGet(Fichero, Datos, Registro)
            ' One record may add a zone, a group, or both. A blank or deleted half is skipped on
            ' its own, without affecting the other half.
            If Datos.Zonas.Trim <> "" And Datos.Zonas_BORRADO <> BORRADO_SI Then Tabla_Zonas.Rows.Add(Datos.Zonas.Trim, Datos.Zonas_Visible.Trim)
            If Datos.Grupos_Clientes.Trim <> "" And Datos.Grupos_Clientes_BORRADO <> BORRADO_SI Then Tabla_Grupos.Rows.Add(Datos.Grupos_Clientes.Trim, Datos.Grupos_Clientes_Visible.Trim)
        Next
        FileClose(Fichero)

        GridControl_Zonas.DataSource = Tabla_Zonas
        GridControl_GruposClientes.DataSource = Tabla_Grupos
    End Sub

    ' The new zone is a new row of the grid: its row count changing saves it.
    Private Sub Button_NuevaZona_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_NuevaZona.Click
        ' Trim turns an all-blank answer into "", which, like Cancel, leaves without any change.
        Dim Zona As String = Trim(InputBox("Nombre de la nueva Zona :", "Nueva Zona"))
        If Zona = "" Then Exit Sub
        ' Zona05, Zona_Visible05 and Nuevo_Registro are set before the row is added, so they are
        ' already in place when the grid's row count changes.
        Zona05 = Zona
        Zona_Visible05 = "SI"
        Nuevo_Registro = True
        Tabla_Zonas.Rows.Add(Zona, "SI")
        GridControl_Zonas.DataSource = Tabla_Zonas
    End Sub

    Private Sub Button_NuevoGrupo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_NuevoGrupo.Click
        Dim Grupo As String = Trim(InputBox("Nombre del nuevo Grupo de Clientes :", "Nuevo Grupo de Clientes"))
        If Grupo = "" Then Exit Sub
        ' Set before the row is added for the same reason as with a new zone.
        Grupo_Cliente05 = Grupo
        Grupo_Cliente_Visible05 = "SI"
        Nuevo_Registro = True
        Tabla_Grupos.Rows.Add(Grupo, "SI")
        GridControl_GruposClientes.DataSource = Tabla_Grupos
    End Sub
#End Region

#Region "Tipos de Inmuebles"
    ' A property type in its record of Data\Tipos_de_Inmuebles.dat and on the data service; the
    ' service's answer.
    Private Function Guarda_Tipo_de_Inmueble(ByVal Tipo As Estructura_Tipos_de_Inmuebles, ByVal Registro As Integer) As String
        ' The record number comes from the caller: Nuevo_Tipo_de_Inmueble passes one past the last
        ' record, and the delete button passes the row's Num.
        Dim Fichero As Integer = FreeFile()
        FileOpen(Fichero, RUTA_LOCAL & "\Data\Tipos_de_Inmuebles.dat", OpenMode.Random, OpenAccess.ReadWrite, OpenShare.Shared, Len(Tipo))
        FilePut(Fichero, Tipo, Registro)
        FileClose(Fichero)

        Dim Servidor As New Servicio_LorleTor.Estructura_Tipos_de_Inmuebles With {
            .DE_SISTEMA = Tipo.DE_SISTEMA, .Tipo_Inmueble = Tipo.Tipo_Inmueble, .Explicación_Tipo_Inmueble = Tipo.Explicación_Tipo_Inmueble,
            .Visible = Tipo.Visible, .Fecha_Creacion = Tipo.Fecha_Creacion, .Usuario_Crea = Tipo.Usuario_Crea, .BORRADO = Tipo.BORRADO,
            .Tipo_Inmueble_Abreviatura = Tipo.Tipo_Inmueble_Abreviatura, .Vacio = Tipo.Vacio}
        Dim Servicio As New Servicio_LorleTor.Service1
        Servicio.Url = URL_Servicios
        ' The local write above has already happened, so a refusal here leaves this computer and
        ' the server differing. Callers hand this answer to Aviso_No_Enviado.
        Return Servicio.Tipo_de_Inmueble_Put(PEDIDO_NUMERO, CLAVE_LARGA_PEDIDO, Registro.ToString.PadLeft(8, "0"c), Servidor, "D")
    End Function

    Private Sub Aviso_No_Enviado(ByVal Respuesta As String)
        ' Only the exact answer "OK" counts as sent. Anything else, including an empty answer,
        ' shows the notice.
        If Respuesta <> "OK" Then MsgBox("El Tipo de Inmueble se ha guardado en este equipo pero no en el Servidor Cloud", MsgBoxStyle.Information, "Tipo de Inmueble no enviado")
    End Sub

    ' A new type of this name, after the last; its abbreviation, which the clients' interests
    ' keep, is its record number.
    Private Function Nuevo_Tipo_de_Inmueble(ByVal Nombre As String, ByVal Del_Sistema As Boolean, ByVal Visible_SiNo As Boolean) As String
        Dim Tipo As Estructura_Tipos_de_Inmuebles
        Dim Registro As Integer = 1
        ' Without the file, the first type is record 1. Otherwise it is the number of records plus
        ' one, so with 12 types the next is record 13.
        If File.Exists(RUTA_LOCAL & "\Data\Tipos_de_Inmuebles.dat") Then Registro = CInt(FileLen(RUTA_LOCAL & "\Data\Tipos_de_Inmuebles.dat") / Len(Tipo)) + 1

        Tipo.DE_SISTEMA = If(Del_Sistema, "SI", "NO")
        Tipo.Tipo_Inmueble = Nombre
        Tipo.Explicación_Tipo_Inmueble = ""
        Tipo.Visible = If(Visible_SiNo, "SI", "NO")
        ' The creation moment is stored as text in day/month/year and hour:minute form, on the
        ' 24-hour clock.
        Tipo.Fecha_Creacion = Now.ToString("dd/MM/yyyy HH:mm")
        Tipo.Usuario_Crea = Nombre_Usuario
        Tipo.BORRADO = "   "
        ' Record 13 gets the abbreviation "013", and three digits hold records up to 999. A type
        ' keeps its abbreviation for good, because deleting only marks the record.
        Tipo.Tipo_Inmueble_Abreviatura = Registro.ToString.PadLeft(3, "0"c)
        Tipo.Vacio = ""
        Return Guarda_Tipo_de_Inmueble(Tipo, Registro)
    End Function

    ' The types of the program (Tipos_de_Inmuebles, "Todos" the first) start an empty file; the
    ' server is told of each, and a refusal of its copy leaves the types on this computer.
    Friend Sub Crea_Tipos_de_Inmuebles_del_Sistema()
        ' Only a missing or empty file gets the system types, so they are written once and not
        ' again on later loads.
        If File.Exists(RUTA_LOCAL & "\Data\Tipos_de_Inmuebles.dat") AndAlso FileLen(RUTA_LOCAL & "\Data\Tipos_de_Inmuebles.dat") > 0 Then Exit Sub
        ' Each call measures the file again, so the names become records 1, 2, 3 and so on, in the
        ' order of the list.
        For Each Nombre In Split(Tipos_de_Inmuebles(), "|")
            Nuevo_Tipo_de_Inmueble(Nombre.Trim, True, True)
        Next
    End Sub

    Private Sub Carga_Tipos_de_Inmuebles()
        Dim Tipo As Estructura_Tipos_de_Inmuebles
        Dim Tabla As New DataTable
        Dim Fichero As Integer = FreeFile()

        ' Num carries the file's record number, which the delete button reads back. Deleted
        ' records are skipped, so Num can jump and must not be taken from the row index.
        For Each Campo In {"DE_SISTEMA", "Tipo_Inmueble", "Abreviatura", "Visible", "Explicacion", "Fecha_Creacion", "Usuario_Crea", "Num"}
            Tabla.Columns.Add(Campo)
        Next
        FileOpen(Fichero, RUTA_LOCAL & "\Data\Tipos_de_Inmuebles.dat", OpenMode.Random, OpenAccess.ReadWrite, OpenShare.Shared, Len(Tipo))
        For Registro = 1 To CInt(Int(LOF(Fichero) / Len(Tipo)))
            FileGet(Fichero, Tipo, Registro)
            If Tipo.BORRADO <> BORRADO_SI Then
                Tabla.Rows.Add(Tipo.DE_SISTEMA.Trim, Tipo.Tipo_Inmueble.Trim, Tipo.Tipo_Inmueble_Abreviatura.Trim, Tipo.Visible.Trim, Tipo.Explicación_Tipo_Inmueble.Trim, Tipo.Fecha_Creacion.Trim, Tipo.Usuario_Crea.Trim, Registro.ToString)
            End If
        Next
        FileClose(Fichero)
        GridControl_Lista_Tipos_de_Inmuebles.DataSource = Tabla
    End Sub

    ' "Añadir Tipo de Inmueble".
    Private Sub SimpleButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton3.Click
        Dim Nombre As String = Trim(InputBox("Nombre del nuevo Tipo de Inmueble :", "Nuevo Tipo de Inmueble"))
        If Nombre = "" Then Exit Sub
        ' The new type is marked as the agency's own, not a system type, and is visible or not as
        ' CheckEdit1 says. The grid is reloaded even when the server refused the type.
        Aviso_No_Enviado(Nuevo_Tipo_de_Inmueble(Nombre, False, CheckEdit1.Checked))
        Carga_Tipos_de_Inmuebles()
    End Sub

    ' The types of the program stay; the agency's own are marked deleted.
    Private Sub Button_BorrarTipoInmueble_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_BorrarTipoInmueble.Click
        Dim Tipo As Estructura_Tipos_de_Inmuebles
        Dim Registro As Integer

        ' Only the first selected row is acted on; with no row selected, nothing happens.
        If GridView3.GetSelectedRows.Length = 0 Then Exit Sub
        Registro = CInt(GridView3.GetRowCellDisplayText(GridView3.GetSelectedRows.First, "Num"))
        ' The row's displayed text is compared with the "SI" that Nuevo_Tipo_de_Inmueble writes
        ' for system types.
        If GridView3.GetRowCellDisplayText(GridView3.GetSelectedRows.First, "DE_SISTEMA") = "SI" Then
            MsgBox("Los Tipos de Inmuebles del Sistema no se pueden borrar", MsgBoxStyle.Information, "Tipo de Inmueble del Sistema")
            Exit Sub
        End If
        ' DefaultButton2 makes No the default, so pressing Enter does not delete.
        If MsgBox("¿Desea Realmente borrar este Tipo de Inmueble?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Borrar Tipo de Inmueble") = MsgBoxResult.No Then Exit Sub

        Dim Fichero As Integer = FreeFile()
        FileOpen(Fichero, RUTA_LOCAL & "\Data\Tipos_de_Inmuebles.dat", OpenMode.Random, OpenAccess.ReadWrite, OpenShare.Shared, Len(Tipo))
        ' The whole record is read and only BORRADO is changed, so the type's name, abbreviation
        ' and position stay. Later records keep their numbers.
        FileGet(Fichero, Tipo, Registro)
        FileClose(Fichero)
        Tipo.BORRADO = BORRADO_SI
        Aviso_No_Enviado(Guarda_Tipo_de_Inmueble(Tipo, Registro))
        Carga_Tipos_de_Inmuebles()
    End Sub
#End Region

#Region "Tipos de Contratos y Documentos de la Inmobiliaria"
    ''' <summary>
    ''' The list is cleared first. Empty pieces of the "|" list, such as the one after a trailing
    ''' bar, are dropped.
    ''' </summary>
    Private Sub Lista_en(ByVal Lista As ListView, ByVal Nombres As String)
        Lista.Items.Clear()
        For Each Nombre In Split(Nombres, "|")
            ' The first column stays empty and the name goes in sub-item 1, which is where
            ' Seleccionado reads it back.
            If Nombre.Trim <> "" Then Lista.Items.Add("").SubItems.Add(Nombre.Trim)
        Next
    End Sub

    ' The contract models of the server, which the agency's documents start from.
    Private Sub Carga_Tipos_de_Contratos()
        Dim Servicio As New Servicio_LorleTor.Service1
        Servicio.Url = URL_Servicios
        ' The service answers with the model names joined by "|", which Lista_en splits into rows.
        Lista_en(ListView_TiposContratos, Servicio.Devuelve_Lista_Modelos_Documentos(PEDIDO_NUMERO, CLAVE_LARGA_PEDIDO, "D"))
    End Sub

    Private Sub Carga_Documentos_Inmobiliaria()
        Dim Servicio As New Servicio_LorleTor.Service1
        Servicio.Url = URL_Servicios
        Lista_en(ListView_ModelosDocumentosInmobiliaria, Servicio.Devuelve_Lista_Modelos_Documentos_Inmobiliaria(PEDIDO_NUMERO, CLAVE_LARGA_PEDIDO, "D"))
    End Sub

    ''' <summary>
    ''' Answers the name of the first selected item, or "" when none is selected, which every caller
    ''' treats as nothing to do.
    ''' </summary>
    Private Function Seleccionado(ByVal Lista As ListView) As String
        For Each Elemento As ListViewItem In Lista.Items
            If Elemento.Selected Then Return Elemento.SubItems(1).Text.Trim
        Next
        Return ""
    End Function

    ' An FTP session with the server of the order's files; Nothing when it can't be had.
    Private Function Conecta_FTP() As Ftp
        ' Only an FtpException is caught: its message is shown and Nothing is returned, and each
        ' caller leaves when it gets Nothing.
        Dim Cliente As New Ftp()
        Try
            Cliente.Connect(DOMINIO_FTP)
            Cliente.Login("LorleTorFTP", "<FTP_PASSWORD>")
            ' Binary transfer keeps document bytes unchanged in both directions.
            Cliente.TransferType = FtpTransferType.Binary
            Return Cliente
        Catch ex As FtpException
            MsgBox("No se ha podido conectar con el Servidor Cloud, posible causa, el servidor esta apagado o sin conexión", MsgBoxStyle.Information, "NO CONECTADO")
            Return Nothing
        End Try
    End Function

    Private Sub Subida_Progreso(ByVal sender As Object, ByVal e As FtpTransferProgressEventArgs)
        ' Percent of bytes sent: 500 of 2000 bytes gives 25. Math.Max keeps an empty file from
        ' dividing by zero, and Math.Min caps the bar at 100. DoEvents lets the form repaint
        ' during the blocking transfer.
        ProgressBar_SubeFichero.Position = CInt(Math.Min(100, e.BytesTransferred * 100 / Math.Max(1, Tamaño_Fichero)))
        Application.DoEvents()
    End Sub

    ' A file of this computer to the agency's documents of the server, under this name.
    Private Sub Sube_Documento_Inmobiliaria(ByVal Cliente As Ftp, ByVal Local As String, ByVal Nombre As String)
        ProgressBar_SubeFichero.Visible = True
        ' The size is stored before the transfer starts, because Subida_Progreso divides by it.
        Tamaño_Fichero = FileLen(Local)
        ' The handler is attached for this one upload and removed after it, so several uploads on
        ' one session don't stack handlers.
        AddHandler Cliente.TransferProgress, AddressOf Subida_Progreso
        ' The file lands in the order's own folder, /PEDIDO_NUMERO/Contratos_Documentos/, under
        ' Nombre.
        Cliente.PutFile(Local, "/" & PEDIDO_NUMERO & "/Contratos_Documentos/" & Nombre)
        RemoveHandler Cliente.TransferProgress, AddressOf Subida_Progreso
        ProgressBar_SubeFichero.Visible = False
    End Sub

    ' "Añadir a los Documentos de la Inmobiliaria": the contract model chosen becomes a document of
    ' the agency.
    Private Sub SimpleButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton2.Click
        Dim Modelo As String = Seleccionado(ListView_TiposContratos)
        Dim Local As String = "C:\LorleTorCloud\Contratos_Documentos\" & Modelo

        If Modelo = "" Then Exit Sub
        Dim Cliente = Conecta_FTP()
        If Cliente Is Nothing Then Exit Sub
        Try
            ' The model comes from the shared /Contratos_Documentos/ folder down to the local
            ' Contratos_Documentos folder, then goes up from there into the order's folder under
            ' the same name.
            Cliente.GetFile("/Contratos_Documentos/" & Modelo, Local)
            Sube_Documento_Inmobiliaria(Cliente, Local, Modelo)
        Catch ex As FtpException
            MsgBox("No se ha podido añadir el Documento " & Modelo, MsgBoxStyle.Information, "NO AÑADIDO")
        End Try
        ' Disconnect and reload run both after success and after a caught FTP error.
        Cliente.Disconnect()
        Carga_Documentos_Inmobiliaria()
    End Sub

    Private Sub Button_AñadirNuevosDocumentos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_AñadirNuevosDocumentos.Click
        ' This only starts the timer; the upload runs on its next tick, after the dialog has
        ' closed.
        If OpenFileDialog2.ShowDialog() = DialogResult.OK Then Timer_OpenFile2.Enabled = True
    End Sub

    Private Sub Timer_OpenFile2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer_OpenFile2.Tick
        ' The timer is disabled first, so the upload runs once for each choice of files.
        Timer_OpenFile2.Enabled = False
        Dim Cliente = Conecta_FTP()
        If Cliente Is Nothing Then Exit Sub
        Try
            ' Files go up one by one over one session. An FTP error stops the rest, while files
            ' already sent stay on the server.
            For Each Elegido In OpenFileDialog2.FileNames
                Sube_Documento_Inmobiliaria(Cliente, Elegido, Path.GetFileName(Elegido))
            Next
        Catch ex As FtpException
            MsgBox("No se ha podido subir el Documento. Error de tranferencia por FTP, posible causa, fallo en la conexión con el servidor, caida de la linea", MsgBoxStyle.Information, "NO SUBIDO")
        End Try
        Cliente.Disconnect()
        Carga_Documentos_Inmobiliaria()
    End Sub

    ' The document opens, to edit, as a template of the agency: saved, it goes back to the server.
    Private Sub Button_AbrirDocumento_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_AbrirDocumento.Click, ListView_ModelosDocumentosInmobiliaria.DoubleClick
        Dim Documento As String = Seleccionado(ListView_ModelosDocumentosInmobiliaria)

        If Documento = "" Then Exit Sub
        ' Descarga_TipoDocumento_Inmobiliaria is called with the same document name before the
        ' editor opens.
        Descarga_TipoDocumento_Inmobiliaria(Documento)
        ' The shared document-record values are cleared along with the editor's own properties, so
        ' the template is not tied to any record.
        Numero_Registro_Documento = ""
        Tipo_Registro_Documento = ""
        Dim Edita As New EditaDocumento
        With Edita
            .StartPosition = FormStartPosition.CenterScreen
            .Nombre_Documento = Documento
            .Ruta_de_la_Plantilla = Ruta & "Contratos_Documentos_Inmobiliaria\"
            .Es_Plantilla = True
            .Titulo_Documento_Visita_a_Inmueble_Cliente = ""
            .Numero_Registro_Documento = ""
            .Tipo_Registro_Documento = ""
            .Impresion_Directa = False
            .Show()
        End With
    End Sub

    Private Sub Button_ModificarNombreDocumento_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_ModificarNombreDocumento.Click
        NombreInicialDocumento = Seleccionado(ListView_ModelosDocumentosInmobiliaria)
        ' The name needs at least one character before the four that are taken as the extension;
        ' shorter names do nothing.
        If Len(NombreInicialDocumento) < 5 Then Exit Sub
        ' The box shows the name without its last four characters, so "Arras.pdf" shows "Arras".
        TextBox1.Text = Mid(NombreInicialDocumento, 1, Len(NombreInicialDocumento) - 4)
        TextBox1.Visible = True
        TextBox1.Focus()
    End Sub

    ' Enter renames the document on the server; its extension stays.
    Private Sub TextBox1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox1.KeyPress
        If e.KeyChar <> vbCr Then Exit Sub
        ' The last four characters of the old name go back on: typing "Arras2" for "Arras.pdf"
        ' gives "Arras2.pdf".
        Dim Nuevo_Nombre As String = TextBox1.Text.Trim & Microsoft.VisualBasic.Right(NombreInicialDocumento, 4)
        TextBox1.Visible = False
        ' The box is already hidden by this check, so an empty or unchanged name just closes it.
        If TextBox1.Text.Trim = "" Or Nuevo_Nombre = NombreInicialDocumento Then Exit Sub

        Dim Cliente = Conecta_FTP()
        If Cliente Is Nothing Then Exit Sub
        Try
            ' Both paths are in the order's folder, so the rename never moves a file between
            ' folders.
            Cliente.Rename("/" & PEDIDO_NUMERO & "/Contratos_Documentos/" & NombreInicialDocumento, "/" & PEDIDO_NUMERO & "/Contratos_Documentos/" & Nuevo_Nombre)
        Catch ex As FtpException
            MsgBox("No se ha podido modificar el Documento", MsgBoxStyle.Exclamation, "Sin Modificación")
        End Try
        Cliente.Disconnect()
        Carga_Documentos_Inmobiliaria()
    End Sub

    Private Sub Button_EliminarDocumento_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_EliminarDocumento.Click
        Dim Documento As String = Seleccionado(ListView_ModelosDocumentosInmobiliaria)

        If Documento = "" Then Exit Sub
        ' No is the default answer.
        If MsgBox("¿Está seguro de querer eliminar este Documento?" & vbCr & "Documento : " & Documento, MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Eliminar Documento") = MsgBoxResult.No Then Exit Sub
        Dim Cliente = Conecta_FTP()
        If Cliente Is Nothing Then Exit Sub
        Try
            ' NonRecursive removes only the named file.
            Cliente.Delete("/" & PEDIDO_NUMERO & "/Contratos_Documentos/" & Documento, Rebex.IO.TraversalMode.NonRecursive)
        Catch ex As FtpException
            MsgBox("No se ha podido borrar el Documento", MsgBoxStyle.Information, "No es posible Borrar")
        End Try
        Cliente.Disconnect()
        Carga_Documentos_Inmobiliaria()
    End Sub
#End Region

#Region "Correo Electrónico"
    ' The user's account: record 1 of Data\ConfiguracionEmails<user>.dat; PorDefecto "SI" is the
    ' computer's mail program, "NO" the account given here.
    Private Function Fichero_EMail() As String
        ' There is one file per user name, so each user of the computer has their own account
        ' settings.
        Return RUTA_LOCAL & "\Data\ConfiguracionEmails" & Nombre_Usuario & ".dat"
    End Function

    Private Sub Carga_Configuracion_EMail()
        Dim Configuracion As Estructura_ConfiguracionEMail
        Dim Fichero As Integer = FreeFile()

        ' The computer's mail program is selected first, and it stays selected when the file is
        ' missing or shorter than one record.
        RadioButton1.Checked = True
        If Not File.Exists(Fichero_EMail()) Then Exit Sub
        FileOpen(Fichero, Fichero_EMail(), OpenMode.Random, OpenAccess.ReadWrite, OpenShare.Shared, Len(Configuracion))
        If LOF(Fichero) >= Len(Configuracion) Then
            FileGet(Fichero, Configuracion, 1)
            TextBox_EMail_Dominio.Text = Configuracion.Dominio.Trim
            TextBox_EMail_Cuenta.Text = Configuracion.Cuenta.Trim
            TextBox_EMail_Usuario.Text = Configuracion.Usr.Trim
            TextBox_EMail_Clave.Text = Configuracion.Psw.Trim
            ' Any PorDefecto value but "SI" selects the account given here.
            RadioButton2.Checked = (Configuracion.PorDefecto <> "SI")
        End If
        FileClose(Fichero)
    End Sub

    Private Sub Button_GuardarEMail_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_GuardarEMail.Click
        Dim Configuracion As Estructura_ConfiguracionEMail
        Dim Fichero As Integer = FreeFile()

        ' Only the own-account choice needs the mail server and the account; user and password may
        ' stay empty.
        If RadioButton2.Checked And (TextBox_EMail_Dominio.Text.Trim = "" Or TextBox_EMail_Cuenta.Text.Trim = "") Then
            MsgBox("Indique el Servidor de correo y la Cuenta de correo", MsgBoxStyle.Information, "Faltan Datos")
            Exit Sub
        End If
        Configuracion.Dominio = TextBox_EMail_Dominio.Text.Trim
        Configuracion.Cuenta = TextBox_EMail_Cuenta.Text.Trim
        Configuracion.Usr = TextBox_EMail_Usuario.Text.Trim
        Configuracion.Psw = TextBox_EMail_Clave.Text.Trim
        ' PorDefecto comes from RadioButton1 and Utilizar from RadioButton2.
        Configuracion.PorDefecto = If(RadioButton1.Checked, "SI", "NO")
        Configuracion.Utilizar = If(RadioButton2.Checked, "SI", "NO")
        FileOpen(Fichero, Fichero_EMail(), OpenMode.Random, OpenAccess.ReadWrite, OpenShare.Shared, Len(Configuracion))
        ' The settings always go to record 1, so saving overwrites the previous settings, and
        ' opening in Random mode creates the file when it is missing.
        FilePut(Fichero, Configuracion, 1)
        FileClose(Fichero)
        ' The shared flag changes at once, so the rest of the program uses the new choice without
        ' reading the file again.
        EMail_Por_Defecto = RadioButton1.Checked
        MsgBox("La configuración del Correo Electrónico se ha guardado", MsgBoxStyle.Information, "Correo Electrónico")
    End Sub
#End Region

End Class
