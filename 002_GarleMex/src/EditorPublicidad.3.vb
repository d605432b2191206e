' Lets the user build an advertisement layout on Panel1 by dropping field labels onto it, then
' dragging, selecting and recolouring them. A drop fills the label with the matching value of
' INMUEBLE_PUBLICIDAD, or with a row of # when that value is blank. It then moves the label into
' Panel1 at the pointer and adds a movable caption label above it that shows the field's name.
' Every drag is a MouseDown/MouseMove pair sharing the xR and yR fields, so the press must come
' before the moves it governs. Double-click and right-click handlers store the chosen label's Name
' in controlSeleccionado, which the colour button later looks up in Panel1.Controls.
Imports DevExpress.XtraRichEdit.API.Native
Imports System.Data.SqlClient
Imports System.Media
Imports GarleMex.ClaseMensaje
Imports System.Drawing
Imports System.Drawing.Imaging



Partial Public Class EditorPublicidad
    Inherits System.Windows.Forms.Form

#Region "MOVER LABELS"

    ''' <summary>
    ''' Handles a drop accepted by Panel1_DragEnter, so the data holds a Control. It sets the
    ''' control's text from the record, attaches the shared click handlers, places it at the pointer
    ''' and adds a caption label above it. The caption is built in the labelGenerico field, which is
    ''' overwritten on every drop and so refers only to the most recent caption.
    ''' </summary>
    Private Sub Panel1_DragDrop(ByVal sender As Object, ByVal e As DragEventArgs) Handles Panel1.DragDrop
        ' Get the data you're moving
        Dim ctrl As Windows.Forms.Control = TryCast(e.Data.GetData(GetType(System.Windows.Forms.Control)), System.Windows.Forms.Control)
        ' Se obtiene la localización y se adapta a la ubicación de la Label que se ha movido.
        Dim loc As Point
        Dim p As New Point
        Dim s As String
        ' The control's Name chooses which INMUEBLE_PUBLICIDAD field fills it. A control whose
        ' name matches no case keeps its current text but is still moved, captioned and given
        ' handlers.
        s = ctrl.Name
        ' Each case calls Trim on its field directly, so every field read here must be
        ' non-Nothing. A value that is empty or only blanks shows the # placeholder instead of an
        ' empty label. For example, "  120 " shows as "120" and "   " shows the placeholder.
        Select Case s
            Case "Label_Caracteristicas_Metros_Totales"
                If INMUEBLE_PUBLICIDAD.Caracteristicas_Metros_Totales.Trim = "" Then
                    ctrl.Text = "################"
                Else
                    ctrl.Text = INMUEBLE_PUBLICIDAD.Caracteristicas_Metros_Totales.Trim
                End If
            Case "Label_Caracteristicas_Metros_Utiles"
                If INMUEBLE_PUBLICIDAD.Caracteristicas_Metros_Utiles.Trim = "" Then
                    ctrl.Text = "################"
                Else
                    ctrl.Text = INMUEBLE_PUBLICIDAD.Caracteristicas_Metros_Utiles.Trim
                End If
            Case "Label_Caracteristicas_Metros_Costruidos"
                If INMUEBLE_PUBLICIDAD.Caracteristicas_Metros_Costruidos.Trim = "" Then
                    ctrl.Text = "################"
                Else
                    ctrl.Text = INMUEBLE_PUBLICIDAD.Caracteristicas_Metros_Costruidos.Trim
                End If
            Case "Label_Caracteristicas_Numero_Dormitorios"
                If INMUEBLE_PUBLICIDAD.Caracteristicas_Numero_Dormitorios.Trim = "" Then
                    ctrl.Text = "################"
                Else
                    ctrl.Text = INMUEBLE_PUBLICIDAD.Caracteristicas_Numero_Dormitorios.Trim
                End If
            Case "Label_Caracteristicas_Numero_Garajes"
                If INMUEBLE_PUBLICIDAD.Caracteristicas_Numero_Garajes.Trim = "" Then
                    ctrl.Text = "################"
                Else
                    ctrl.Text = INMUEBLE_PUBLICIDAD.Caracteristicas_Numero_Garajes.Trim
                End If
            Case "Label_Caracteristicas_Numero_Baños"
                If INMUEBLE_PUBLICIDAD.Caracteristicas_Numero_Baños.Trim = "" Then
                    ctrl.Text = "################"
                Else
                    ctrl.Text = INMUEBLE_PUBLICIDAD.Caracteristicas_Numero_Baños.Trim
                End If
            Case "Label_Caracteristicas_Numero_Aseos"
                If INMUEBLE_PUBLICIDAD.Caracteristicas_Numero_Aseos.Trim = "" Then
                    ctrl.Text = "################"
                Else
                    ctrl.Text = INMUEBLE_PUBLICIDAD.Caracteristicas_Numero_Aseos.Trim
                End If
            Case "Label_Caracteristicas_Numero_Trasteros"
                If INMUEBLE_PUBLICIDAD.Caracteristicas_Numero_Trasteros.Trim = "" Then
                    ctrl.Text = "################"
                Else
                    ctrl.Text = INMUEBLE_PUBLICIDAD.Caracteristicas_Numero_Trasteros.Trim
                End If
            Case "Label_Caracteristicas_Numero_Ascensores"
                If INMUEBLE_PUBLICIDAD.Caracteristicas_Numero_Ascensores.Trim = "" Then
                    ctrl.Text = "################"
                Else
                    ctrl.Text = INMUEBLE_PUBLICIDAD.Caracteristicas_Numero_Ascensores.Trim
                End If
            ' This case name starts with Label1_ rather than Label_, and it must match the
            ' control's Name exactly as written or the text is left unset.
            Case "Label1_Caracteristicas_Calificacion_Energetica"
                If INMUEBLE_PUBLICIDAD.Caracteristicas_Calificacion_Energetica.Trim = "" Then
                    ctrl.Text = "################"
                Else
                    ctrl.Text = INMUEBLE_PUBLICIDAD.Caracteristicas_Calificacion_Energetica.Trim
                End If
            Case "Label_FOLLETO_Titulo_Explicacion_General"
                If INMUEBLE_PUBLICIDAD.FOLLETO_Titulo_Explicacion_General.Trim = "" Then
                    ctrl.Text = "################"
                Else
                    ctrl.Text = INMUEBLE_PUBLICIDAD.FOLLETO_Titulo_Explicacion_General.Trim
                End If
            Case "Label_FOLLETO_Explicacion_General"
                If INMUEBLE_PUBLICIDAD.FOLLETO_Explicacion_General.Trim = "" Then
                    ctrl.Text = "################"
                Else
                    ctrl.Text = INMUEBLE_PUBLICIDAD.FOLLETO_Explicacion_General.Trim
                End If
            Case "Label_SituacionInmueble_Calle"
                If INMUEBLE_PUBLICIDAD.SituacionInmueble_Calle.Trim = "" Then
                    ctrl.Text = "################"
                Else
                    ctrl.Text = INMUEBLE_PUBLICIDAD.SituacionInmueble_Calle.Trim
                End If
            Case "Label_SituacionInmueble_Numero"
                If INMUEBLE_PUBLICIDAD.SituacionInmueble_Numero.Trim = "" Then
                    ctrl.Text = "################"
                Else
                    ctrl.Text = INMUEBLE_PUBLICIDAD.SituacionInmueble_Numero.Trim
                End If
            Case "Label_SituacionInmueble_Portal"
                If INMUEBLE_PUBLICIDAD.SituacionInmueble_Portal.Trim = "" Then
                    ctrl.Text = "################"
                Else
                    ctrl.Text = INMUEBLE_PUBLICIDAD.SituacionInmueble_Portal.Trim
                End If
            Case "Label_SituacionInmueble_Planta"
                If INMUEBLE_PUBLICIDAD.SituacionInmueble_Planta.Trim = "" Then
                    ctrl.Text = "################"
                Else
                    ctrl.Text = INMUEBLE_PUBLICIDAD.SituacionInmueble_Planta.Trim
                End If
            Case "Label_SituacionInmueble_Letra"
                If INMUEBLE_PUBLICIDAD.SituacionInmueble_Letra.Trim = "" Then
                    ctrl.Text = "################"
                Else
                    ctrl.Text = INMUEBLE_PUBLICIDAD.SituacionInmueble_Letra.Trim
                End If
            Case "Label_SituacionInmueble_Localidad"
                If INMUEBLE_PUBLICIDAD.SituacionInmueble_Localidad.Trim = "" Then
                    ctrl.Text = "################"
                Else
                    ctrl.Text = INMUEBLE_PUBLICIDAD.SituacionInmueble_Localidad.Trim
                End If
            Case "Label_SituacionInmueble_Provincia"
                If INMUEBLE_PUBLICIDAD.SituacionInmueble_Provincia.Trim = "" Then
                    ctrl.Text = "################"
                Else
                    ctrl.Text = INMUEBLE_PUBLICIDAD.SituacionInmueble_Provincia.Trim
                End If
            Case "Label_SituacionInmueble_Zona"
                If INMUEBLE_PUBLICIDAD.SituacionInmueble_Zona.Trim = "" Then
                    ctrl.Text = "################"
                Else
                    ctrl.Text = INMUEBLE_PUBLICIDAD.SituacionInmueble_Zona.Trim
                End If
            Case "Label_Ventas_Precio_Venta"
                If INMUEBLE_PUBLICIDAD.Ventas_Precio_Venta.Trim = "" Then
                    ctrl.Text = "################"
                Else
                    ctrl.Text = INMUEBLE_PUBLICIDAD.Ventas_Precio_Venta.Trim
                End If
            Case "Label_Alquiler_Importe_General"
                If INMUEBLE_PUBLICIDAD.Alquiler_Importe_General.Trim = "" Then
                    ctrl.Text = "################"
                Else
                    ctrl.Text = INMUEBLE_PUBLICIDAD.Alquiler_Importe_General.Trim
                End If
        End Select

        ' Field controls get the read-only double-click handler (clickGenerico_MouseDClickCampo)
        ' and the right-click menu. Captions get the editable double-click handler instead.
        AddHandler ctrl.MouseDoubleClick, AddressOf clickGenerico_MouseDClickCampo
        AddHandler ctrl.MouseClick, AddressOf clickGenerico_MouseClick

        ' Add the control to the drop location
        Panel1.Controls.Add(ctrl)
        ' e.X and e.Y are screen coordinates, so PointToClient converts them to Panel1's client
        ' area. For example, a drop at screen (500, 300) with Panel1's client origin at screen
        ' (200, 100) gives p = (300, 200). The control's top-left corner goes there.
        p = Panel1.PointToClient(New Point(e.X, e.Y))
        ' SetBounds keeps the control's own width and height and changes only its position.
        ctrl.SetBounds(p.X, p.Y, ctrl.Width, ctrl.Height)

        ' Each caption gets its handlers from the AddHandler calls that follow, once.
        labelGenerico = New Label
        ' The _lb suffix keeps the caption's Name distinct from its field's, so
        ' controlSeleccionado and the colour lookup can tell the two apart. The caption's text
        ' starts as the field control's Name.
        labelGenerico.Name = ctrl.Name + "_lb"
        labelGenerico.Text = ctrl.Name
        labelGenerico.AutoSize = True
        ' The caption is left-aligned with the field and sits 5 pixels above it. With p = (300,
        ' 200) and a field 23 pixels high, loc = (300, 200 - 28) = (300, 172). A drop near the top
        ' of the panel gives a negative Y, which places the caption partly outside Panel1.
        loc.X = p.X
        loc.Y = p.Y - (ctrl.Height + 5)
        labelGenerico.Location = loc
        ' Double-clicking a caption opens it in TextBox_Texto with editing enabled, unlike a
        ' field, which opens read-only.
        AddHandler labelGenerico.MouseDoubleClick, AddressOf clickGenerico_MouseDClickLabel
        AddHandler labelGenerico.MouseClick, AddressOf clickGenerico_MouseClick
        ' Captions are created at run time and have no designer handlers, so they use the generic
        ' grab and move pair, which works from sender.
        AddHandler labelGenerico.MouseDown, AddressOf downGenerico_MouseDown
        AddHandler labelGenerico.MouseMove, AddressOf moveGenerico_MouseMove
        ' The caption is added after the field, so both end up directly inside Panel1, where the
        ' colour button can find them by name.
        Panel1.Controls.Add(labelGenerico)
        ' This detaches ControlOnMouseDown from the dropped control's MouseMove. In VB,
        ' RemoveHandler for a handler that is not attached does nothing, so it is harmless on a
        ' control that never had it.
        RemoveHandler ctrl.MouseMove, AddressOf ControlOnMouseDown
    End Sub

    ''' <summary>
    ''' Acts as the gate for Panel1_DragDrop, which reads the data as a Control without checking its
    ''' type again.
    ''' </summary>
    Private Sub Panel1_DragEnter(ByVal sender As Object, ByVal e As DragEventArgs) Handles Panel1.DragEnter
        ' Only a Control put into the data under the Control type is accepted: other data (a file,
        ' a text) keeps the effect None, so DragDrop is never raised for it. Copy only permits the
        ' drop; the control itself is moved into Panel1.
        If e.Data.GetDataPresent(GetType(System.Windows.Forms.Control)) Then e.Effect = DragDropEffects.Copy
    End Sub

    ''' <summary>
    ''' Stores the point inside the label where the button went down, in label coordinates. xR and
    ''' yR are shared by every draggable label in this region, and each press overwrites the
    ''' previous grab point. Only one label can be dragged at a time.
    ''' </summary>
    Private Sub Label_Caracteristicas_Metros_Utiles_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label_Caracteristicas_Metros_Utiles.MouseDown
        xR = e.X
        yR = e.Y
    End Sub

    ''' <summary>
    ''' Moving with the left button keeps the grab point under the pointer. Suppose the label is at
    ''' (100, 50), it was pressed at (10, 5), and the pointer is now at (14, 9) in label
    ''' coordinates. The new location is (100 + 14 - 10, 50 + 9 - 5) = (104, 54). Moves with no
    ''' button or another button are ignored.
    ''' </summary>
    Private Sub Label_Caracteristicas_Metros_Utiles_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label_Caracteristicas_Metros_Utiles.MouseMove
        If e.Button = Windows.forms.MouseButtons.Left Then
            ' e.X and e.Y are relative to the label's current position, so after each move the
            ' offset from the grab point restarts near zero and the label does not drift.
            Label_Caracteristicas_Metros_Utiles.Location = New Point(Label_Caracteristicas_Metros_Utiles.Left + e.X - xR, Label_Caracteristicas_Metros_Utiles.Top + e.Y - yR)
        End If
    End Sub

    ''' <summary>
    ''' Same grab-point rule as the other MouseDown handlers: it must run before this label's
    ''' MouseMove, or xR and yR still hold the point from the last label pressed.
    ''' </summary>
    Private Sub Label_Caracteristicas_Metros_Costruidos_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label_Caracteristicas_Metros_Costruidos.MouseDown
        xR = e.X
        yR = e.Y
    End Sub

    Private Sub Label_Caracteristicas_Metros_Costruidos_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label_Caracteristicas_Metros_Costruidos.MouseMove
        If e.Button = Windows.forms.MouseButtons.Left Then
            Label_Caracteristicas_Metros_Costruidos.Location = New Point(Label_Caracteristicas_Metros_Costruidos.Left + e.X - xR, Label_Caracteristicas_Metros_Costruidos.Top + e.Y - yR)
        End If
    End Sub

    Private Sub Label_Caracteristicas_Numero_Dormitorios_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label_Caracteristicas_Numero_Dormitorios.MouseDown
        xR = e.X
        yR = e.Y
    End Sub

    Private Sub Label_Caracteristicas_Numero_Dormitorios_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label_Caracteristicas_Numero_Dormitorios.MouseMove
        If e.Button = Windows.forms.MouseButtons.Left Then
            Label_Caracteristicas_Numero_Dormitorios.Location = New Point(Label_Caracteristicas_Numero_Dormitorios.Left + e.X - xR, Label_Caracteristicas_Numero_Dormitorios.Top + e.Y - yR)
        End If
    End Sub

    Private Sub Label_Caracteristicas_Numero_Garajes_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label_Caracteristicas_Numero_Garajes.MouseDown
        xR = e.X
        yR = e.Y
    End Sub

    Private Sub Label_Caracteristicas_Numero_Garajes_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label_Caracteristicas_Numero_Garajes.MouseMove
        If e.Button = Windows.forms.MouseButtons.Left Then
            Label_Caracteristicas_Numero_Garajes.Location = New Point(Label_Caracteristicas_Numero_Garajes.Left + e.X - xR, Label_Caracteristicas_Numero_Garajes.Top + e.Y - yR)
        End If
    End Sub

    Private Sub Label_Caracteristicas_Numero_Baños_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label_Caracteristicas_Numero_Baños.MouseDown
        xR = e.X
        yR = e.Y
    End Sub

    Private Sub Label_Caracteristicas_Numero_Baños_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label_Caracteristicas_Numero_Baños.MouseMove
        If e.Button = Windows.forms.MouseButtons.Left Then
            Label_Caracteristicas_Numero_Baños.Location = New Point(Label_Caracteristicas_Numero_Baños.Left + e.X - xR, Label_Caracteristicas_Numero_Baños.Top + e.Y - yR)
        End If
    End Sub

    Private Sub Label_Caracteristicas_Numero_Aseos_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label_Caracteristicas_Numero_Aseos.MouseDown
        xR = e.X
        yR = e.Y
    End Sub

    Private Sub Label_Caracteristicas_Numero_Aseos_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label_Caracteristicas_Numero_Aseos.MouseMove
        If e.Button = Windows.forms.MouseButtons.Left Then
            Label_Caracteristicas_Numero_Aseos.Location = New Point(Label_Caracteristicas_Numero_Aseos.Left + e.X - xR, Label_Caracteristicas_Numero_Aseos.Top + e.Y - yR)
        End If
    End Sub

    Private Sub Label_Caracteristicas_Numero_Trasteros_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label_Caracteristicas_Numero_Trasteros.MouseDown
        xR = e.X
        yR = e.Y
    End Sub

    Private Sub Label_Caracteristicas_Numero_Trasteros_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label_Caracteristicas_Numero_Trasteros.MouseMove
        If e.Button = Windows.forms.MouseButtons.Left Then
            Label_Caracteristicas_Numero_Trasteros.Location = New Point(Label_Caracteristicas_Numero_Trasteros.Left + e.X - xR, Label_Caracteristicas_Numero_Trasteros.Top + e.Y - yR)
        End If
    End Sub

    Private Sub Label_Caracteristicas_Numero_Ascensores_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label_Caracteristicas_Numero_Ascensores.MouseDown
        xR = e.X
        yR = e.Y
    End Sub

    Private Sub Label_Caracteristicas_Numero_Ascensores_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label_Caracteristicas_Numero_Ascensores.MouseMove
        If e.Button = Windows.forms.MouseButtons.Left Then
            Label_Caracteristicas_Numero_Ascensores.Location = New Point(Label_Caracteristicas_Numero_Ascensores.Left + e.X - xR, Label_Caracteristicas_Numero_Ascensores.Top + e.Y - yR)
        End If
    End Sub

    ''' <summary>
    ''' The Label1_ prefix here matches the control's Name used in the drop handler's Select Case.
    ''' </summary>
    Private Sub Label1_Caracteristicas_Calificacion_Energetica_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label1_Caracteristicas_Calificacion_Energetica.MouseDown
        xR = e.X
        yR = e.Y
    End Sub

    Private Sub Label1_Caracteristicas_Calificacion_Energetica_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label1_Caracteristicas_Calificacion_Energetica.MouseMove
        If e.Button = Windows.forms.MouseButtons.Left Then
            Label1_Caracteristicas_Calificacion_Energetica.Location = New Point(Label1_Caracteristicas_Calificacion_Energetica.Left + e.X - xR, Label1_Caracteristicas_Calificacion_Energetica.Top + e.Y - yR)
        End If
    End Sub

    ''' <summary>
    ''' The title and general explanation labels use the same grab-and-move pair as the
    ''' characteristic fields, with the same shared xR and yR.
    ''' </summary>
    Private Sub Label_FOLLETO_Titulo_Explicacion_General_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label_FOLLETO_Titulo_Explicacion_General.MouseDown
        xR = e.X
        yR = e.Y
    End Sub

    Private Sub Label_FOLLETO_Titulo_Explicacion_General_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label_FOLLETO_Titulo_Explicacion_General.MouseMove
        If e.Button = Windows.forms.MouseButtons.Left Then
            Label_FOLLETO_Titulo_Explicacion_General.Location = New Point(Label_FOLLETO_Titulo_Explicacion_General.Left + e.X - xR, Label_FOLLETO_Titulo_Explicacion_General.Top + e.Y - yR)
        End If
    End Sub

    Private Sub Label_FOLLETO_Explicacion_General_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label_FOLLETO_Explicacion_General.MouseDown
        xR = e.X
        yR = e.Y
    End Sub

    Private Sub Label_FOLLETO_Explicacion_General_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label_FOLLETO_Explicacion_General.MouseMove
        If e.Button = Windows.forms.MouseButtons.Left Then
            Label_FOLLETO_Explicacion_General.Location = New Point(Label_FOLLETO_Explicacion_General.Left + e.X - xR, Label_FOLLETO_Explicacion_General.Top + e.Y - yR)
        End If
    End Sub

    ''' <summary>
    ''' Address labels (street, number, portal, floor, letter, town, province and zone) each repeat
    ''' the same MouseDown and MouseMove pattern.
    ''' </summary>
    Private Sub Label_SituacionInmueble_Calle_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label_SituacionInmueble_Calle.MouseDown
        xR = e.X
        yR = e.Y
    End Sub

    Private Sub Label_SituacionInmueble_Calle_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label_SituacionInmueble_Calle.MouseMove
        If e.Button = Windows.forms.MouseButtons.Left Then
            Label_SituacionInmueble_Calle.Location = New Point(Label_SituacionInmueble_Calle.Left + e.X - xR, Label_SituacionInmueble_Calle.Top + e.Y - yR)
        End If
    End Sub

    Private Sub Label_SituacionInmueble_Numero_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label_SituacionInmueble_Numero.MouseDown
        xR = e.X
        yR = e.Y
    End Sub

    Private Sub Label_SituacionInmueble_Numero_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label_SituacionInmueble_Numero.MouseMove
        If e.Button = Windows.forms.MouseButtons.Left Then
            Label_SituacionInmueble_Numero.Location = New Point(Label_SituacionInmueble_Numero.Left + e.X - xR, Label_SituacionInmueble_Numero.Top + e.Y - yR)
        End If
    End Sub

    Private Sub Label_SituacionInmueble_Portal_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label_SituacionInmueble_Portal.MouseDown
        xR = e.X
        yR = e.Y
    End Sub

    Private Sub Label_SituacionInmueble_Portal_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label_SituacionInmueble_Portal.MouseMove
        If e.Button = Windows.forms.MouseButtons.Left Then
            Label_SituacionInmueble_Portal.Location = New Point(Label_SituacionInmueble_Portal.Left + e.X - xR, Label_SituacionInmueble_Portal.Top + e.Y - yR)
        End If
    End Sub

    Private Sub Label_SituacionInmueble_Planta_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label_SituacionInmueble_Planta.MouseDown
        xR = e.X
        yR = e.Y
    End Sub

    Private Sub Label_SituacionInmueble_Planta_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label_SituacionInmueble_Planta.MouseMove
        If e.Button = Windows.forms.MouseButtons.Left Then
            Label_SituacionInmueble_Planta.Location = New Point(Label_SituacionInmueble_Planta.Left + e.X - xR, Label_SituacionInmueble_Planta.Top + e.Y - yR)
        End If
    End Sub

    Private Sub Label_SituacionInmueble_Letra_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label_SituacionInmueble_Letra.MouseDown
        xR = e.X
        yR = e.Y
    End Sub

    Private Sub Label_SituacionInmueble_Letra_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label_SituacionInmueble_Letra.MouseMove
        If e.Button = Windows.forms.MouseButtons.Left Then
            Label_SituacionInmueble_Letra.Location = New Point(Label_SituacionInmueble_Letra.Left + e.X - xR, Label_SituacionInmueble_Letra.Top + e.Y - yR)
        End If
    End Sub

    Private Sub Label_SituacionInmueble_Localidad_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label_SituacionInmueble_Localidad.MouseDown
        xR = e.X
        yR = e.Y
    End Sub

    Private Sub Label_SituacionInmueble_Localidad_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label_SituacionInmueble_Localidad.MouseMove
        If e.Button = Windows.forms.MouseButtons.Left Then
            Label_SituacionInmueble_Localidad.Location = New Point(Label_SituacionInmueble_Localidad.Left + e.X - xR, Label_SituacionInmueble_Localidad.Top + e.Y - yR)
        End If
    End Sub

    Private Sub Label_SituacionInmueble_Provincia_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label_SituacionInmueble_Provincia.MouseDown
        xR = e.X
        yR = e.Y
    End Sub

    Private Sub Label_SituacionInmueble_Provincia_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label_SituacionInmueble_Provincia.MouseMove
        If e.Button = Windows.forms.MouseButtons.Left Then
            Label_SituacionInmueble_Provincia.Location = New Point(Label_SituacionInmueble_Provincia.Left + e.X - xR, Label_SituacionInmueble_Provincia.Top + e.Y - yR)
        End If
    End Sub

    Private Sub Label_SituacionInmueble_Zona_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label_SituacionInmueble_Zona.MouseDown
        xR = e.X
        yR = e.Y
    End Sub

    Private Sub Label_SituacionInmueble_Zona_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label_SituacionInmueble_Zona.MouseMove
        If e.Button = Windows.forms.MouseButtons.Left Then
            Label_SituacionInmueble_Zona.Location = New Point(Label_SituacionInmueble_Zona.Left + e.X - xR, Label_SituacionInmueble_Zona.Top + e.Y - yR)
        End If
    End Sub

    ''' <summary>
    ''' The sale price and rent amount labels follow the same pattern. Any new draggable designer
    ''' label needs its own pair like these, or it must be wired to the generic pair below.
    ''' </summary>
    Private Sub Label_Ventas_Precio_Venta_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label_Ventas_Precio_Venta.MouseDown
        xR = e.X
        yR = e.Y
    End Sub

    Private Sub Label_Ventas_Precio_Venta_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label_Ventas_Precio_Venta.MouseMove
        If e.Button = Windows.forms.MouseButtons.Left Then
            Label_Ventas_Precio_Venta.Location = New Point(Label_Ventas_Precio_Venta.Left + e.X - xR, Label_Ventas_Precio_Venta.Top + e.Y - yR)
        End If
    End Sub

    Private Sub Label_Alquiler_Importe_General_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label_Alquiler_Importe_General.MouseDown
        xR = e.X
        yR = e.Y
    End Sub

    Private Sub Label_Alquiler_Importe_General_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label_Alquiler_Importe_General.MouseMove
        If e.Button = Windows.forms.MouseButtons.Left Then
            Label_Alquiler_Importe_General.Location = New Point(Label_Alquiler_Importe_General.Left + e.X - xR, Label_Alquiler_Importe_General.Top + e.Y - yR)
        End If
    End Sub


    ''' <summary>
    ''' Generic version of the grab handler for run-time captions, attached with AddHandler in
    ''' Panel1_DragDrop. It writes the same shared xR and yR fields as the designer-wired handlers.
    ''' </summary>
    Private Sub downGenerico_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        xR = e.X
        yR = e.Y
    End Sub

    ''' <summary>
    ''' Moves whichever label raised the event, by the same arithmetic as the named handlers. The
    ''' sender is cast to Label, so this handler must only be attached to Labels.
    ''' </summary>
    Private Sub moveGenerico_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        If e.Button = Windows.forms.MouseButtons.Left Then
            ' For example, a caption at (300, 172) grabbed at (4, 6) and now under the pointer at
            ' (9, 6) moves to (305, 172).
            CType(sender, Label).Location = New Point(CType(sender, Label).Left + e.X - xR, CType(sender, Label).Top + e.Y - yR)
        End If
    End Sub


    ''' <summary>
    ''' Double-click on a field. It shows the field's text, which came from INMUEBLE_PUBLICIDAD or
    ''' is the # placeholder, in TextBox_Texto. The box is disabled so that text cannot be typed
    ''' over.
    ''' </summary>
    Private Sub clickGenerico_MouseDClickCampo(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        TextBox_Texto.Text = CType(sender, Label).Text
        TextBox_Texto.Enabled = False
        ' controlSeleccionado holds the Name, not the control itself. Every later use looks it up
        ' by name in Panel1.Controls.
        controlSeleccionado = CType(sender, Label).Name
    End Sub

    ''' <summary>
    ''' Double-click on a caption. It loads the caption text like the field handler, but enables
    ''' TextBox_Texto so the text can be edited.
    ''' </summary>
    Private Sub clickGenerico_MouseDClickLabel(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        TextBox_Texto.Text = CType(sender, Label).Text
        TextBox_Texto.Enabled = True
        controlSeleccionado = CType(sender, Label).Name

    End Sub

    ''' <summary>
    ''' Right-click on a field or caption. It builds the context menu and marks the label as
    ''' selected. Clicks with the left or middle button change nothing here.
    ''' </summary>
    Private Sub clickGenerico_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        If e.Button = Windows.forms.MouseButtons.Right Then
            ' Clearing first keeps the menu at exactly one item, however many right-clicks came
            ' before.
            menuCntxt.MenuItems.Clear()

            ' A new MenuItem is created on every right-click, so the eliminar field always refers
            ' to the item in the menu currently shown.
            eliminar = New MenuItem()
            eliminar.Text = "Eliminar"
            eliminar.OwnerDraw = False
            menuCntxt.MenuItems.Add(eliminar)
            ' The same menu object is assigned to both the form and the clicked label, so
            ' right-clicking either one afterwards opens it.
            Me.ContextMenu = menuCntxt
            CType(sender, Label).ContextMenu = menuCntxt
            ' Recording the name here means a menu action applies to the label that was last
            ' right-clicked.
            controlSeleccionado = CType(sender, Label).Name
        End If
    End Sub

    ''' <summary>
    ''' Recolours the text of the control currently named in controlSeleccionado, whether it is a
    ''' field or a caption.
    ''' </summary>
    Private Sub Button_CerrarBusqueda_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_CerrarBusqueda.Click
        Dim color As New ColorDialog()
        ' controlSeleccionado must name a control directly inside Panel1.
        ' ControlCollection.Item(String) matches names case-insensitively and returns the first
        ' match, or Nothing when none is found (none chosen yet, or the chosen one removed): then
        ' the button does nothing. The dialog opens preset to the control's current colour.
        If Panel1.Controls.Item(controlSeleccionado) Is Nothing Then Exit Sub
        color.Color = Panel1.Controls.Item(controlSeleccionado).ForeColor
        ' Only OK applies the chosen colour. Cancel or closing the dialog leaves the control's
        ' ForeColor unchanged.
        If (color.ShowDialog() = Windows.Forms.DialogResult.OK) Then
            ' A field and its caption have different names because of the _lb suffix, so each one
            ' is recoloured separately.
            Panel1.Controls.Item(controlSeleccionado).ForeColor = color.Color
        End If
    End Sub

#End Region

End Class
