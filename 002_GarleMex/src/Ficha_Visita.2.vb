' Handles the actions on the visit record form: renaming a stored document, deleting the visit,
' opening the visit report template in the document editor, opening the linked property, client or
' owner forms, and listing documents again. The four public "_al_Entrar" numbers are the shared
' state every handler reads, and a value of zero makes the delete, report, property and client
' handlers stop with a message. Remote changes go through the documents or visits web services,
' which answer with the string "OK" on success. After a change is accepted, the form calls
' Lista_Documentos or Marca_Visita_Borrada.
Imports System.Drawing.Drawing2D
Imports System.Security.Cryptography
Imports System
Imports System.IO
Imports System.Drawing.Imaging
Imports DevExpress.XtraRichEdit
Imports DevExpress.XtraRichEdit.Commands
Imports DevExpress.XtraBars
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraRichEdit.API.Native
Imports DevExpress.XtraScheduler.Reporting
Imports DevExpress.XtraScheduler
Imports DevExpress.XtraScheduler.UI
Imports DevExpress.XtraScheduler.Services
Imports Rebex.Ftp
Imports Rebex.Net
Imports Rebex.FileIO
Imports System.Windows
Imports DevExpress.XtraEditors.DXErrorProvider

Partial Public Class Ficha_Visita
  Inherits System.Windows.Forms.Form

  ''' <summary>
  ''' Public so other forms can set it. Zero means the visit has not been saved yet, so the delete
  ''' and report handlers refuse to run.
  ''' </summary>
  Public Numero_de_la_Visita_al_Entrar As Integer
  ''' <summary>
  ''' Zero means no property is linked, and Button_EditarInmueble_Click stops with a message.
  ''' </summary>
  Public Numero_de_Inmueble_al_Entrar As Integer
  ''' <summary>
  ''' Zero means no client is linked, and Button_EditarCliente_Click stops with a message.
  ''' </summary>
  Public Numero_de_Cliente_al_Entrar As Integer
  Public Numero_del_Primer_Propietario_al_Entrar As Integer
  ''' <summary>
  ''' The document's current short name, read by Renombra_un_Documento as the name to rename from.
  ''' </summary>
  Dim NombreInicialDocumento As String
  ''' <summary>
  ''' Passed unchanged to the document editor by both report handlers.
  ''' </summary>
  Dim Titulo_Documento_Visita_a_Inmueble_Cliente As String

  ''' <summary>
  ''' Renames the local copy first, then asks the documents service to rename the stored copy. If
  ''' the service does not answer "OK", the local rename is reversed.
  ''' </summary>
  Private Sub Renombra_un_Documento()
    Dim Respuesta As Integer
    Dim Fichero_Antiguo_Sin_ZIP As String

    Dim Servicio_Documentos As New Servicio_LorleTor_Documentos.Service_Documentos
    Servicio_Documentos.Url = URL_Servicios_Documentos
    Dim NombreFichero As String
    Dim NombreFichero_de_Documento As String
    Dim Renombrado_Local As Boolean = False

    NombreFichero = NombreInicialDocumento
    ' The trimmed new name is compared with the old one. If they match, there is nothing to
    ' rename, so the edit box is just hidden.
    If NombreFichero = Trim(Nombre_Fichero_Renombrado) Then
      TextBox_Rename_Docu.Visible = False
      Exit Sub
    End If

    Respuesta = MsgBox("¿Está seguro de querer modificar el nombre de este Documento?" & Chr(13) & "Documento : " & NombreFichero & Chr(13) & "Por este otro : " & Nombre_Fichero_Renombrado, MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Modificar nombre Documento")
    If Respuesta = vbNo Then
      TextBox_Rename_Docu.Visible = False
      Exit Sub
    End If

    ' The local file is renamed only when the old file exists and no file with the new name
    ' exists. Renombrado_Local records whether this happened so a failed remote rename can undo
    ' it.
    If File.Exists(RUTA_LOCAL_Documentos & "\" & Numero_Registro_Documento & Tipo_Registro_Documento & NombreFichero) Then
      If File.Exists(RUTA_LOCAL_Documentos & "\" & Numero_Registro_Documento & Tipo_Registro_Documento & Nombre_Fichero_Renombrado) = False Then
        Rename(RUTA_LOCAL_Documentos & "\" & Numero_Registro_Documento & Tipo_Registro_Documento & NombreFichero, RUTA_LOCAL_Documentos & "\" & Numero_Registro_Documento & Tipo_Registro_Documento & Nombre_Fichero_Renombrado)
        Renombrado_Local = True
      End If
    End If

    Nombre_Fichero_Corto = NombreFichero

    ' Builds the stored name. With register number "00012", type "V" and name "acta.pdf", this
    ' gives "00012Vacta.pdf.zip". Mid then drops the last four characters, giving
    ' "00012Vacta.pdf".
    NombreFichero = Numero_Registro_Documento & Tipo_Registro_Documento & NombreFichero & ".zip"
    Nombre_Fichero = NombreFichero

    Fichero_Antiguo_Sin_ZIP = Mid(NombreFichero, 1, Len(NombreFichero) - 4)
    NombreFichero_de_Documento = Numero_Registro_Documento & Tipo_Registro_Documento & Nombre_Fichero_Renombrado

    ' SinRegistro chooses which service method is called. Both receive the same arguments, and
    ' both return a status string that replaces NombreFichero.
    If SinRegistro = False Then
      NombreFichero = Servicio_Documentos.Modifica_Nombre_Documento_C2(PEDIDO_NUMERO, CLAVE_LARGA_PEDIDO, "D", Fichero_Antiguo_Sin_ZIP, NombreFichero_de_Documento)
    Else
      NombreFichero = Servicio_Documentos.Modifica_Nombre_Documento_C2_SinRegistro(PEDIDO_NUMERO, CLAVE_LARGA_PEDIDO, "D", Fichero_Antiguo_Sin_ZIP, NombreFichero_de_Documento)
    End If

    If NombreFichero = "OK" Then
      Lista_Documentos()
    Else
      If Renombrado_Local Then
        ' Undoes the local rename: the new full name goes back to the old name without ".zip",
        ' which is exactly the path renamed earlier.
        Rename(RUTA_LOCAL_Documentos & "\" & NombreFichero_de_Documento, RUTA_LOCAL_Documentos & "\" & Fichero_Antiguo_Sin_ZIP)
      End If
      MsgBox("No se ha podido modificar el Documento", MsgBoxStyle.Exclamation, "Sin Modificación")
    End If

    TextBox_Rename_Docu.Visible = False
  End Sub

  ''' <summary>
  ''' Deletes the visit through the visits service, only after it has been saved and the user
  ''' confirms. On "OK" it marks the visit deleted and closes the form.
  ''' </summary>
  Private Sub SimpleButton2_Click(sender As System.Object, e As System.EventArgs) Handles SimpleButton2.Click
    Dim Respuesta_Al_Borrado As Object
    Dim Respuesta_Servicio1 As String
    Dim Nuevo_Numero_de_Visita As String

    If Numero_de_la_Visita_al_Entrar = 0 Then
      MsgBox("Esta Visita no se ha guardado todavia, por lo tanto no se puede borrar", MsgBoxStyle.Information, "Visita no guardada")
      Exit Sub
    End If

    Respuesta_Al_Borrado = MsgBox("¿Desea Realmente borrar esta Visita?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Borrar Visita")
    If Respuesta_Al_Borrado = vbNo Then Exit Sub

    ' The service takes the visit number as eight digits padded with zeros, so visit 345 becomes
    ' "00000345".
    Nuevo_Numero_de_Visita = Numero_de_la_Visita_al_Entrar.ToString.Trim.PadLeft(8, "0")

    Dim objServicio_Visitas As New Servicio_LorleTor.Service1
    objServicio_Visitas.Url = URL_Servicios

    Respuesta_Servicio1 = objServicio_Visitas.Visitas_DEL(PEDIDO_NUMERO, CLAVE_LARGA_PEDIDO, Nuevo_Numero_de_Visita, "D")

    If Respuesta_Servicio1 = "OK" Then
      Marca_Visita_Borrada()
      MsgBox("La Visita ha sido BORRADA con EXITO", MsgBoxStyle.Information, "VISITA BORRADA")
      Me.Close()
    Else
      MsgBox("Esta Visita no se ha podido Borrar", MsgBoxStyle.Information, "Visita NO borrada")
    End If
  End Sub

  ''' <summary>
  ''' Opens the visit report template in the editor for editing. The register number and type are
  ''' passed so the editor has the same document context.
  ''' </summary>
  Private Sub SimpleButton11_Click_1(sender As System.Object, e As System.EventArgs) Handles SimpleButton11.Click
    Dim Nombre_Plantilla_Contrato As String

    If Numero_de_la_Visita_al_Entrar = 0 Then
      MsgBox("Antes de poder proceder a esta operación es necesario que se guarde la ficha de Visita", MsgBoxStyle.Information, "Ficha de Visita no Guardada")
      Exit Sub
    End If

    Nombre_Plantilla_Contrato = "1_REPORTE_DE_VISITA.doc"
    If Nombre_Plantilla_Contrato = "" Then Exit Sub

    ' The download runs on the UI thread. Refresh and DoEvents let the progress bar paint before
    ' that work blocks the form.
    Me.Cursor = Cursors.WaitCursor

    ProgressBarControl1.Visible = True
    ProgressBarControl1.Refresh()
    Application.DoEvents()

    ' Called with the template name before the editor is created, so it finishes before the editor
    ' opens.
    Descarga_TipoDocumento_Inmobiliaria(Nombre_Plantilla_Contrato)

    ProgressBarControl1.Visible = False
    ProgressBarControl1.Refresh()

    Me.Cursor = Cursors.Default
    Application.DoEvents()

    Dim Pantalla_Edicion_Documentos As New EditaDocumento
    Pantalla_Edicion_Documentos.StartPosition = FormStartPosition.CenterScreen

    With Pantalla_Edicion_Documentos
      .Nombre_Documento = Nombre_Plantilla_Contrato
      .Ruta_de_la_Plantilla = Ruta & "Contratos_Documentos_Inmobiliaria\"
      .Es_Plantilla = False
      .Numero_de_Cliente_al_Abrir = Numero_de_Cliente_al_Entrar
      .Numero_de_Inmueble_al_Abrir = Numero_de_Inmueble_al_Entrar
      .Numero_de_Propietario_al_Abrir = Numero_del_Primer_Propietario_al_Entrar
      .Numero_de_Visita_al_Abrir = Numero_de_la_Visita_al_Entrar
      .Titulo_Documento_Visita_a_Inmueble_Cliente = Titulo_Documento_Visita_a_Inmueble_Cliente
      .Numero_Registro_Documento = Numero_Registro_Documento
      .Tipo_Registro_Documento = Tipo_Registro_Documento
      .Impresion_Directa = False
    End With
    ' The editor is shown modeless, so this form stays usable and the handler returns at once.
    Pantalla_Edicion_Documentos.Show()
  End Sub

  ''' <summary>
  ''' Same flow as SimpleButton11, but sets Impresion_Directa to True and does not pass the register
  ''' number or type.
  ''' </summary>
  Private Sub SimpleButton12_Click(sender As System.Object, e As System.EventArgs) Handles SimpleButton12.Click
    Dim Nombre_Plantilla_Contrato As String

    If Numero_de_la_Visita_al_Entrar = 0 Then
      MsgBox("Antes de poder proceder a esta operación es necesario que se guarde la ficha de Visita", MsgBoxStyle.Information, "Ficha de Visita no Guardada")
      Exit Sub
    End If

    Nombre_Plantilla_Contrato = "1_REPORTE_DE_VISITA.doc"
    If Nombre_Plantilla_Contrato = "" Then Exit Sub

    Me.Cursor = Cursors.WaitCursor

    ProgressBarControl1.Visible = True
    ProgressBarControl1.Refresh()
    Application.DoEvents()

    Descarga_TipoDocumento_Inmobiliaria(Nombre_Plantilla_Contrato)

    ProgressBarControl1.Visible = False
    ProgressBarControl1.Refresh()
    Application.DoEvents()

    Dim Pantalla_Edicion_Documentos As New EditaDocumento
    Pantalla_Edicion_Documentos.StartPosition = FormStartPosition.CenterScreen

    With Pantalla_Edicion_Documentos
      .Nombre_Documento = Nombre_Plantilla_Contrato
      .Ruta_de_la_Plantilla = Ruta & "Contratos_Documentos_Inmobiliaria\"
      .Es_Plantilla = False
      .Numero_de_Cliente_al_Abrir = Numero_de_Cliente_al_Entrar
      .Numero_de_Inmueble_al_Abrir = Numero_de_Inmueble_al_Entrar
      .Numero_de_Propietario_al_Abrir = Numero_del_Primer_Propietario_al_Entrar
      .Numero_de_Visita_al_Abrir = Numero_de_la_Visita_al_Entrar
      .Titulo_Documento_Visita_a_Inmueble_Cliente = Titulo_Documento_Visita_a_Inmueble_Cliente
      .Impresion_Directa = True
    End With
    Pantalla_Edicion_Documentos.Show()
    Me.Cursor = Cursors.Default

  End Sub

  ''' <summary>
  ''' Opens the linked property's form. Its reference is the property number as a string.
  ''' </summary>
  Private Sub Button_EditarInmueble_Click(sender As System.Object, e As System.EventArgs) Handles Button_EditarInmueble.Click
    Me.Cursor = Cursors.WaitCursor
    If Numero_de_Inmueble_al_Entrar = 0 Then
      MsgBox("Para editar un Inmueble primero tiene que asociar el Inmueble a esta Visita", MsgBoxStyle.Information, "No tenemos ningún Inmueble asociado")
      Me.Cursor = Cursors.Default
      Exit Sub
    End If

    Dim FICHA_Inmueble As New Ficha_Inmueble
    FICHA_Inmueble.referencia_seleccionada = CStr(Numero_de_Inmueble_al_Entrar)
    ' The global flag is reset before the form opens.
    INMUEBLE_NUEVO_GUARDADO = False
    FICHA_Inmueble.StartPosition = FormStartPosition.CenterScreen
    FICHA_Inmueble.Show()
    Me.Cursor = Cursors.Default
  End Sub

  Private Sub Button_EditarCliente_Click(sender As System.Object, e As System.EventArgs) Handles Button_EditarCliente.Click
    Me.Cursor = Cursors.WaitCursor
    If Numero_de_Cliente_al_Entrar = 0 Then
      MsgBox("Para editar un Cliente primero tiene que asociar el Cliente a esta Visita", MsgBoxStyle.Information, "No tenemos ningún Cliente asociado")
      Me.Cursor = Cursors.Default
      Exit Sub
    End If

    ' Opens the linked client's form, first resetting the global new-client flag.
    Dim FICHA_Cliente As New Ficha_Cliente
    FICHA_Cliente.Numero_de_Cliente_al_Abrir = Numero_de_Cliente_al_Entrar
    CLIENTE_NUEVO_GUARDADO = False
    FICHA_Cliente.StartPosition = FormStartPosition.CenterScreen
    FICHA_Cliente.Show()
    Me.Cursor = Cursors.Default
  End Sub

  Private Sub SimpleButton4_Click(sender As System.Object, e As System.EventArgs) Handles SimpleButton4.Click
    Me.Cursor = Cursors.WaitCursor
    Dim Posicion_Registro As Integer
    Dim texto_fila As String
    Dim FICHA_Propietario As Ficha_Propietario

    ' Takes the first selected row of the owners list. Column 2 holds the owner number as text.
    For Posicion_Registro = 0 To ListView_ListaPropietarios.Items.Count - 1
      If ListView_ListaPropietarios.Items(Posicion_Registro).Selected Then
        texto_fila = ListView_ListaPropietarios.Items(Posicion_Registro).SubItems(2).Text
        Exit For
      End If
    Next

    FICHA_Propietario = New Ficha_Propietario
    ' Val reads the leading number from the text, so "17" becomes 17. The label gets the text as
    ' it is.
    FICHA_Propietario.Numero_de_Propietario_al_Abrir = CInt(Val(texto_fila))
    FICHA_Propietario.Label_NumPropietario.Text = texto_fila
    FICHA_Propietario.StartPosition = FormStartPosition.CenterScreen
    FICHA_Propietario.Show()
    Me.Cursor = Cursors.Default
  End Sub

  Private Sub ListView_ListaPropietarios_DoubleClick(sender As Object, e As System.EventArgs) Handles ListView_ListaPropietarios.DoubleClick
    ' A double-click on an owner row runs the same code as the open-owner button.
    SimpleButton4_Click(SimpleButton4, System.EventArgs.Empty)
  End Sub

  Private Sub SimpleButton5_Click(sender As System.Object, e As System.EventArgs) Handles SimpleButton5.Click
    ' Lists the documents again with the same call a successful rename makes.
    Lista_Documentos()
  End Sub
End Class
