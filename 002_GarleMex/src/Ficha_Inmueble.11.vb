' Handles the documents and visit controls of the property form: choosing a document model,
' picking the tenant and owner it is for, opening the editor, and showing the notice panel.
' Opening tab 3 fills the tenant and owner combos from the form's two list views, and fills the
' Alq model list from a web service reply. A click on either model list stores the model name in
' the shared field Docu02. The button, or a double-click on the list, downloads that model and
' opens EditaDocumento with the chosen tenant, owner, property and first visit. The combos'
' SelectedIndexChanged handlers keep Inquilino_Seleccionado_para_Documentacion and
' Propietario_Seleccionado_para_Documentacion matched to the name shown.
Imports System.Math

Partial Public Class Ficha_Inmueble
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Stores the model name from column 1 of the selected row in Docu02. The Alq list writes the
    ''' same field, so whichever list was clicked last decides what the buttons open. With nothing
    ''' selected, Docu02 keeps its earlier value.
    ''' </summary>
    Private Sub ListView_ModelosDocumentosInmobiliaria_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListView_ModelosDocumentosInmobiliaria.Click
        Try
            Cursor = System.Windows.Forms.Cursors.WaitCursor
            If ListView_ModelosDocumentosInmobiliaria.SelectedItems.Count > 0 Then
                With ListView_ModelosDocumentosInmobiliaria
                    Dim elemento As ListViewItem = .SelectedItems(0)
                    Docu02 = elemento.SubItems(1).Text
                End With
            End If
            Cursor = System.Windows.Forms.Cursors.Default
        Catch ex As System.Exception
            MsgBox("No se puede cargar el Documento de la Inmobiliaria.", MsgBoxStyle.Exclamation, "Error de carga de Documento.")
        End Try
    End Sub
    ''' <summary>
    ''' A double-click acts as a click on SimpleButton13 for this list.
    ''' </summary>
    Private Sub ListView_ModelosDocumentosInmobiliaria_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListView_ModelosDocumentosInmobiliaria.DoubleClick
        SimpleButton13_Click(SimpleButton13, System.EventArgs.Empty)
    End Sub
    ''' <summary>
    ''' The combo is tinted beige while it has focus, and LostFocus turns it back to white. The same
    ''' pair of handlers is used for each input below.
    ''' </summary>
    Private Sub ComboBox_Inquilinos_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox_Inquilinos.GotFocus
        ComboBox_Inquilinos.BackColor = Color.Beige
    End Sub
    ''' <summary>
    ''' Overwrites the character of each key pressed in the combo. The other lookup combos below do
    ''' the same.
    ''' </summary>
    Private Sub ComboBox_Inquilinos_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ComboBox_Inquilinos.KeyPress
        e.KeyChar = ""
    End Sub
    Private Sub ComboBox_Inquilinos_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox_Inquilinos.LostFocus
        ComboBox_Inquilinos.BackColor = Color.White
    End Sub

    Private Sub TabAlquiler_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabAlquiler.SelectedIndexChanged
        ' Only the documents page (index 3) triggers the reload. Each visit to that page rebuilds
        ' both combos and the model list from scratch, which drops the earlier combo choice.
        If TabAlquiler.SelectedIndex = 3 Then
            ' Activamos la pagina de Documentos

            ' Cargamos la combo de Inquilinos
            ComboBox_Inquilinos.Properties.Items.Clear()
            Dim a As Integer
            ' Column 0 holds the name shown in the combo and column 1 the tenant number. For
            ' example, if row 0 has " 57 " in column 1, Val gives an id of 57; non-numeric text
            ' gives 0.
            For a = 0 To ListView_Lista_Arrendatarios.Items.Count - 1
                ComboBox_Inquilinos.Properties.Items.Add(ListView_Lista_Arrendatarios.Items(a).SubItems(0).Text.Trim)
            Next
            If ComboBox_Inquilinos.Properties.Items.Count > 0 Then
                ' Setting SelectedIndex can raise ComboBox_Inquilinos_SelectedIndexChanged, which
                ' looks up the id by name. The next line sets the first row's id directly either
                ' way. With no tenants, the earlier id stays.
                ComboBox_Inquilinos.SelectedIndex = 0
                Inquilino_Seleccionado_para_Documentacion = Val(ListView_Lista_Arrendatarios.Items(0).SubItems(1).Text.Trim)
            End If
            ' Cargamos la combo de Propietarios
            ComboBox_PropietariosAlq.Properties.Items.Clear()
            For a = 0 To ListView_ListaPropietarios.Items.Count - 1
                ComboBox_PropietariosAlq.Properties.Items.Add(ListView_ListaPropietarios.Items(a).SubItems(0).Text.Trim)
            Next
            If ComboBox_PropietariosAlq.Properties.Items.Count > 0 Then
                ComboBox_PropietariosAlq.SelectedIndex = 0
                ' Same rule as for tenants, the owner's number being in column 2. With no owners, the
                ' earlier owner id stays in place.
                Propietario_Seleccionado_para_Documentacion = Val(ListView_ListaPropietarios.Items(0).SubItems(2).Text.Trim)
            End If

            ' Carga de los modelos de Documentos para Alquilar
            Dim my_Lista_de_Modelos As String
            Dim Seccion_Documento() As String
            ' The service address is read from URL_Servicios each time. The request passes
            ' PEDIDO_NUMERO, CLAVE_LARGA_PEDIDO and "D", and the reply is one string of model
            ' names separated by "|".
            Dim Servicio_LorleTor As New Servicio_LorleTor.Service1
            Servicio_LorleTor.Url = URL_Servicios
            my_Lista_de_Modelos = Servicio_LorleTor.Devuelve_Lista_Modelos_Documentos_Inmobiliaria(PEDIDO_NUMERO, Modulo_Variables_Globales.CLAVE_LARGA_PEDIDO, "D")
            Seccion_Documento = Split(my_Lista_de_Modelos, "|")

            ListView_ModelosDocumentosInmobiliariaAlq.Items.Clear()
            ' Each piece becomes one row with empty text and image 0, with the name in subitem 1
            ' where the Alq click handler reads it. A reply of "X|Y" gives two rows, and a
            ' trailing "|" would add a blank one.
            For a = 0 To Seccion_Documento.Count - 1
                With ListView_ModelosDocumentosInmobiliariaAlq
                    Dim LST As ListViewItem = .Items.Add("", 0)
                    LST.SubItems.Add(Seccion_Documento(a))
                    LST = Nothing
                End With
            Next
        End If
    End Sub

    Private Sub SimpleButton14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton14.Click
        ' With no model chosen, the button does nothing.
        If Docu02 = "" Then
            Exit Sub
        End If
        Cursor = System.Windows.Forms.Cursors.WaitCursor
        ProgressBarControl1.Visible = True
        ' Refresh and DoEvents let the progress bar paint before the download call blocks the UI
        ' thread. They are used again after the bar is hidden.
        ProgressBarControl1.Refresh()
        Application.DoEvents()
        Descarga_TipoDocumento_Inmobiliaria(Docu02)
        ProgressBarControl1.Visible = False
        ProgressBarControl1.Refresh()
        Cursor = System.Windows.Forms.Cursors.Default
        Application.DoEvents()

        ' The editor opens the model by name from the Contratos_Documentos_Inmobiliaria folder
        ' under Ruta, with Es_Plantilla False. It uses the tenant and owner ids last set by the
        ' combos or by the tab load.
        Dim myEdita As New EditaDocumento
        myEdita.StartPosition = FormStartPosition.CenterScreen
        With myEdita
            .Nombre_Documento = Docu02
            .Ruta_de_la_Plantilla = Modulo_Variables_Globales.Ruta & "Contratos_Documentos_Inmobiliaria\"
            .Es_Plantilla = False
            .Numero_de_Cliente_al_Abrir = Inquilino_Seleccionado_para_Documentacion
            .Numero_de_Inmueble_al_Abrir = Numero_de_Inmueble_al_Abrir
            .Numero_de_Propietario_al_Abrir = Propietario_Seleccionado_para_Documentacion
            ' The visit number comes from row handle 0 of the visits grid's main view, which is
            ' the first row in its current order. That row's display text is converted with Val,
            ' and with no rows the number is 0.
            If GridView2.RowCount > 0 Then
                Dim VISITA As DevExpress.XtraGrid.Views.Base.ColumnView = CType(GridControl_Lista_Visitas.MainView, DevExpress.XtraGrid.Views.Base.ColumnView)
                .Numero_de_Visita_al_Abrir = Val(VISITA.GetRowCellDisplayText(0, "NumRegVis"))
            Else
                .Numero_de_Visita_al_Abrir = 0
            End If
            .Titulo_Documento_Visita_a_Inmueble_Cliente = "" ' Al no proceder de una Visita no existe título
            .Numero_Registro_Documento = Modulo_Variables_Globales.Numero_Registro_Documento
            .Tipo_Registro_Documento = Modulo_Variables_Globales.Tipo_Registro_Documento
            .Impresion_Directa = False
        End With
        ' Show is non-modal, so the method returns at once and repeated clicks open more editors.
        myEdita.Show()
    End Sub

    Private Sub ListView_ModelosDocumentosInmobiliaria_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListView_ModelosDocumentosInmobiliaria.SelectedIndexChanged

    End Sub

    ''' <summary>
    ''' Same as the other model list's click: the name from column 1 of the selected row goes to
    ''' Docu02.
    ''' </summary>
    Private Sub ListView_ModelosDocumentosInmobiliariaAlq_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListView_ModelosDocumentosInmobiliariaAlq.Click
        Try
            Cursor = System.Windows.Forms.Cursors.WaitCursor
            If ListView_ModelosDocumentosInmobiliariaAlq.SelectedItems.Count > 0 Then
                With ListView_ModelosDocumentosInmobiliariaAlq
                    Dim elemento As ListViewItem = .SelectedItems(0)
                    Docu02 = elemento.SubItems(1).Text
                End With
            End If
            Cursor = System.Windows.Forms.Cursors.Default
        Catch ex As System.Exception
            MsgBox("No se puede cargar el Documento de la Inmobiliaria.", MsgBoxStyle.Exclamation, "Error de carga de Documento.")
        End Try
    End Sub
    ''' <summary>
    ''' A double-click on an Alq model acts as a click on SimpleButton14.
    ''' </summary>
    Private Sub ListView_ModelosDocumentosInmobiliariaAlq_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListView_ModelosDocumentosInmobiliariaAlq.DoubleClick
        SimpleButton14_Click(SimpleButton14, System.EventArgs.Empty)
    End Sub
    Private Sub ComboBox_PropietariosVent_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox_PropietariosVent.GotFocus
        ComboBox_PropietariosVent.BackColor = Color.Beige
    End Sub
    Private Sub ComboBox_PropietariosVent_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ComboBox_PropietariosVent.KeyPress
        e.KeyChar = ""
    End Sub
    Private Sub ComboBox_PropietariosVent_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox_PropietariosVent.LostFocus
        ComboBox_PropietariosVent.BackColor = Color.White
    End Sub
    Private Sub ComboBox_PropietariosAlq_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox_PropietariosAlq.GotFocus
        ComboBox_PropietariosAlq.BackColor = Color.Beige
    End Sub
    Private Sub ComboBox_PropietariosAlq_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ComboBox_PropietariosAlq.KeyPress
        e.KeyChar = ""
    End Sub
    Private Sub ComboBox_PropietariosAlq_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox_PropietariosAlq.LostFocus
        ComboBox_PropietariosAlq.BackColor = Color.White
    End Sub
    ''' <summary>
    ''' Finds the first owner row whose trimmed name in column 0 equals the combo text, then takes
    ''' Val of its column 2. With duplicate names the first row wins, and with no match the owner id
    ''' is left unchanged.
    ''' </summary>
    Private Sub ComboBox_PropietariosAlq_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox_PropietariosAlq.SelectedIndexChanged
        Dim a As Integer
        For a = 0 To ListView_ListaPropietarios.Items.Count - 1
            If ListView_ListaPropietarios.Items(a).SubItems(0).Text.Trim = ComboBox_PropietariosAlq.Text.Trim Then
                Propietario_Seleccionado_para_Documentacion = Val(ListView_ListaPropietarios.Items(a).SubItems(2).Text.Trim)
                Exit For
            End If
        Next
    End Sub
    ''' <summary>
    ''' Same lookup for tenants, except the number is in column 1.
    ''' </summary>
    Private Sub ComboBox_Inquilinos_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox_Inquilinos.SelectedIndexChanged
        Dim a As Integer
        For a = 0 To ListView_Lista_Arrendatarios.Items.Count - 1
            If ListView_Lista_Arrendatarios.Items(a).SubItems(0).Text.Trim = ComboBox_Inquilinos.Text.Trim Then
                Inquilino_Seleccionado_para_Documentacion = Val(ListView_Lista_Arrendatarios.Items(a).SubItems(1).Text.Trim)
                Exit For
            End If
        Next
    End Sub
    ''' <summary>
    ''' ComboBox_PropietariosVent writes the same Propietario_Seleccionado_para_Documentacion as the
    ''' Alq combo, so the last combo changed decides the owner passed to the editor.
    ''' </summary>
    Private Sub ComboBox_PropietariosVent_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox_PropietariosVent.SelectedIndexChanged
        Dim a As Integer
        For a = 0 To ListView_ListaPropietarios.Items.Count - 1
            If ListView_ListaPropietarios.Items(a).SubItems(0).Text.Trim = ComboBox_PropietariosVent.Text.Trim Then
                Propietario_Seleccionado_para_Documentacion = Val(ListView_ListaPropietarios.Items(a).SubItems(2).Text.Trim)
                Exit For
            End If
        Next
    End Sub
    Private Sub Picture_AVISO_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Picture_AVISO.Click
        Dim pos As System.Drawing.Point
        ' Centres the panel on the form's outer size. A form 801 wide with a panel 300 wide gives
        ' 400.5 - 150 = 250.5, which CInt rounds to the even 250. The panel's visibility then
        ' flips on each click.
        pos.X = CInt(Me.Width / 2 - Panel_AVISO.Width / 2)
        pos.Y = CInt(Me.Height / 2 - Panel_AVISO.Height / 2)
        Panel_AVISO.Location = pos
        If Panel_AVISO.Visible = True Then
            Panel_AVISO.Visible = False
        Else
            Panel_AVISO.Visible = True
        End If
    End Sub

    Private Sub SimpleButton15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton15.Click
        ' Hides the notice panel outright, whatever its state.
        Panel_AVISO.Visible = False
    End Sub

    Private Sub Date_Visita_Fecha_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Date_Visita_Fecha.GotFocus
        Date_Visita_Fecha.BackColor = Color.Beige
    End Sub
    Private Sub Date_Visita_Fecha_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Date_Visita_Fecha.LostFocus
        Date_Visita_Fecha.BackColor = Color.White
    End Sub
    Private Sub ComboBox_Visita_Hora_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox_Visita_Hora.GotFocus
        ComboBox_Visita_Hora.BackColor = Color.Beige
    End Sub
    Private Sub ComboBox_Visita_Hora_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ComboBox_Visita_Hora.KeyPress
        e.KeyChar = ""
    End Sub
    Private Sub ComboBox_Visita_Hora_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox_Visita_Hora.LostFocus
        ComboBox_Visita_Hora.BackColor = Color.White
    End Sub
    Private Sub TextBox_Visita_Texto_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_Visita_Texto.GotFocus
        TextBox_Visita_Texto.BackColor = Color.Beige
    End Sub
    Private Sub TextBox_Visita_Texto_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_Visita_Texto.LostFocus
        TextBox_Visita_Texto.BackColor = Color.White
    End Sub
    ''' <summary>
    ''' Any change to the visit's date, hour or text sets GUARDAR.
    ''' </summary>
    Private Sub Date_Visita_Fecha_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Date_Visita_Fecha.EditValueChanged
        GUARDAR = True
    End Sub
    Private Sub ComboBox_Visita_Hora_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox_Visita_Hora.SelectedIndexChanged
        GUARDAR = True
    End Sub
    Private Sub TextBox_Visita_Texto_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_Visita_Texto.TextChanged
        GUARDAR = True
    End Sub


End Class
