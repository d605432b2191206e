' Handles a delete click for the selected control on Panel1, using the control Name held in
' controlSeleccionado. A recognised field label is sent back to a fixed slot in the
' PanelHerramientas column. There it sits at X = 9 with a Y chosen per field, its caption becomes
' the bare field name and its font becomes fuenteOriginal. Every control in that column then has
' its MouseMove wired exactly once to ControlOnMouseDown. A name ending in _lb, and any name
' without its own Case, instead gets the generic click, double-click, down and move handlers
' attached and is then disposed. controlSeleccionado must already hold the Name of a control in
' Panel1 when eliminar is clicked.
Imports System.Drawing.Drawing2D
Partial Public Class EditorPublicidad
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs on eliminar.Click. The branch is chosen by an exact string match of controlSeleccionado
    ''' against the Case labels. If a designer Name is changed without changing its Case string,
    ''' that control falls into Case Else and is disposed instead of being sent back to the tool
    ''' column.
    ''' </summary>
    Private Sub eliminarElemento(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles eliminar.Click

        ' Only X and Y are filled in by each branch. Point is a value type, so assigning p to
        ' Location copies it, and every returned label lands at X = 9.
        Dim p As New Point


        ' controlSeleccionado is a Name string, not a control reference, so each branch looks the
        ' control up by that key in Panel1 or PanelHerramientas. Most names come in pairs: the
        ' plain name is moved back, and the same name with _lb appended is disposed.
        Select Case controlSeleccionado
            ' First slot of the tool column, (9, 9). The slots below run 9, 26, 43, 60, 78, so
            ' each later Caracteristicas label sits 17 or 18 pixels under the one before it.
            Case "Label_Caracteristicas_Metros_Totales"
                p.X = 9
                p.Y = 9

                ' Adding a control that already has a parent moves it: WinForms takes it out of
                ' Panel1's collection as part of the Add. After this line the name can be found
                ' only in PanelHerramientas, which is why every following line looks it up there.
                PanelHerramientas.Controls.Add(Me.Panel1.Controls.Item(controlSeleccionado))
                ' Location is in PanelHerramientas client coordinates and replaces whatever
                ' position the label was dragged to on Panel1.
                PanelHerramientas.Controls.Item(controlSeleccionado).Location = p
                ' The caption becomes the field name with the Label_Caracteristicas_ prefix
                ' removed, discarding any text the label showed on Panel1.
                PanelHerramientas.Controls.Item(controlSeleccionado).Text = "Metros_Totales"
                ' fuenteOriginal is shared by every moving branch, so any font change made on
                ' Panel1 is dropped when the label comes back.
                PanelHerramientas.Controls.Item(controlSeleccionado).Font = fuenteOriginal
                ' The loop covers every control in the tool column, not only the one just added.
                ' Removing before adding leaves exactly one MouseMove subscription per control. A
                ' control that already had the handler is not subscribed twice, and the label
                ' arriving from Panel1 gains it; removing a handler that is not attached does
                ' nothing.
                For Each c As Control In PanelHerramientas.Controls
                    RemoveHandler c.MouseMove, AddressOf Me.ControlOnMouseDown
                    AddHandler c.MouseMove, AddressOf Me.ControlOnMouseDown
                Next
            ' _lb branch: the control is not moved anywhere, it is destroyed.
            Case "Label_Caracteristicas_Metros_Totales_lb"
                ' Here, as in every other _lb branch and in Case Else, the four generic handlers
                ' are attached directly before Dispose on the same control.
                AddHandler Me.Panel1.Controls.Item(Me.controlSeleccionado).MouseDoubleClick, AddressOf Me.clickGenerico_MouseDClickLabel
                AddHandler Me.Panel1.Controls.Item(Me.controlSeleccionado).MouseClick, AddressOf Me.clickGenerico_MouseClick
                AddHandler Me.Panel1.Controls.Item(Me.controlSeleccionado).MouseDown, AddressOf Me.downGenerico_MouseDown
                AddHandler Me.Panel1.Controls.Item(Me.controlSeleccionado).MouseMove, AddressOf Me.moveGenerico_MouseMove
                ' Disposing a control removes it from its parent's Controls collection, so it
                ' disappears from Panel1.
                Me.Panel1.Controls.Item(Me.controlSeleccionado).Dispose()
            ' (9, 26), which is 26 - 9 = 17 pixels below Metros_Totales.
            Case "Label_Caracteristicas_Metros_Utiles"
                p.X = 9
                p.Y = 26

                ' The same move-then-look-up order as the first branch: the Panel1 lookup must run
                ' before the Add, because afterwards the control is no longer in Panel1.
                PanelHerramientas.Controls.Add(Me.Panel1.Controls.Item(controlSeleccionado))
                PanelHerramientas.Controls.Item(controlSeleccionado).Location = p
                PanelHerramientas.Controls.Item(controlSeleccionado).Text = "Metros_Utiles"
                PanelHerramientas.Controls.Item(controlSeleccionado).Font = fuenteOriginal
                For Each c As Control In PanelHerramientas.Controls
                    RemoveHandler c.MouseMove, AddressOf Me.ControlOnMouseDown
                    AddHandler c.MouseMove, AddressOf Me.ControlOnMouseDown
                Next
            ' Same dispose path as the other _lb cases; only the matched name differs.
            Case "Label_Caracteristicas_Metros_Utiles_lb"
                AddHandler Me.Panel1.Controls.Item(Me.controlSeleccionado).MouseDoubleClick, AddressOf Me.clickGenerico_MouseDClickLabel
                AddHandler Me.Panel1.Controls.Item(Me.controlSeleccionado).MouseClick, AddressOf Me.clickGenerico_MouseClick
                AddHandler Me.Panel1.Controls.Item(Me.controlSeleccionado).MouseDown, AddressOf Me.downGenerico_MouseDown
                AddHandler Me.Panel1.Controls.Item(Me.controlSeleccionado).MouseMove, AddressOf Me.moveGenerico_MouseMove
                Me.Panel1.Controls.Item(Me.controlSeleccionado).Dispose()
            ' (9, 43), another 17-pixel step. The Case string and caption are spelled Costruidos,
            ' so the designer Name must match that spelling exactly.
            Case "Label_Caracteristicas_Metros_Costruidos"
                p.X = 9
                p.Y = 43

                PanelHerramientas.Controls.Add(Me.Panel1.Controls.Item(controlSeleccionado))
                PanelHerramientas.Controls.Item(controlSeleccionado).Location = p
                PanelHerramientas.Controls.Item(controlSeleccionado).Text = "Metros_Costruidos"
                PanelHerramientas.Controls.Item(controlSeleccionado).Font = fuenteOriginal
                For Each c As Control In PanelHerramientas.Controls
                    RemoveHandler c.MouseMove, AddressOf Me.ControlOnMouseDown
                    AddHandler c.MouseMove, AddressOf Me.ControlOnMouseDown
                Next
            ' The dispose path is kept per name even though it matches Case Else, so removing this
            ' Case leaves the behaviour unchanged.
            Case "Label_Caracteristicas_Metros_Costruidos_lb"
                AddHandler Me.Panel1.Controls.Item(Me.controlSeleccionado).MouseDoubleClick, AddressOf Me.clickGenerico_MouseDClickLabel
                AddHandler Me.Panel1.Controls.Item(Me.controlSeleccionado).MouseClick, AddressOf Me.clickGenerico_MouseClick
                AddHandler Me.Panel1.Controls.Item(Me.controlSeleccionado).MouseDown, AddressOf Me.downGenerico_MouseDown
                AddHandler Me.Panel1.Controls.Item(Me.controlSeleccionado).MouseMove, AddressOf Me.moveGenerico_MouseMove
                Me.Panel1.Controls.Item(Me.controlSeleccionado).Dispose()
            ' (9, 60), again 17 pixels below the previous slot.
            Case "Label_Caracteristicas_Numero_Dormitorios"
                p.X = 9
                p.Y = 60

                PanelHerramientas.Controls.Add(Me.Panel1.Controls.Item(controlSeleccionado))
                PanelHerramientas.Controls.Item(controlSeleccionado).Location = p
                ' The caption keeps the Numero_ part and strips only Label_Caracteristicas_.
                PanelHerramientas.Controls.Item(controlSeleccionado).Text = "Numero_Dormitorios"
                PanelHerramientas.Controls.Item(controlSeleccionado).Font = fuenteOriginal
                For Each c As Control In PanelHerramientas.Controls
                    RemoveHandler c.MouseMove, AddressOf Me.ControlOnMouseDown
                    AddHandler c.MouseMove, AddressOf Me.ControlOnMouseDown
                Next
            Case "Label_Caracteristicas_Numero_Dormitorios_lb"
                AddHandler Me.Panel1.Controls.Item(Me.controlSeleccionado).MouseDoubleClick, AddressOf Me.clickGenerico_MouseDClickLabel
                AddHandler Me.Panel1.Controls.Item(Me.controlSeleccionado).MouseClick, AddressOf Me.clickGenerico_MouseClick
                AddHandler Me.Panel1.Controls.Item(Me.controlSeleccionado).MouseDown, AddressOf Me.downGenerico_MouseDown
                AddHandler Me.Panel1.Controls.Item(Me.controlSeleccionado).MouseMove, AddressOf Me.moveGenerico_MouseMove
                Me.Panel1.Controls.Item(Me.controlSeleccionado).Dispose()
            ' (9, 78): the step widens to 18 here, and the gaps through Calificacion_Energetica
            ' run 18, 17, 17, 18, 18 (78, 96, 113, 130, 148, 166).
            Case "Label_Caracteristicas_Numero_Garajes"
                p.X = 9
                p.Y = 78

                ' The Panel1 lookup is by Name, so this move works only while the control on
                ' Panel1 still carries exactly this Name.
                PanelHerramientas.Controls.Add(Me.Panel1.Controls.Item(controlSeleccionado))
                PanelHerramientas.Controls.Item(controlSeleccionado).Location = p
                PanelHerramientas.Controls.Item(controlSeleccionado).Text = "Numero_Garajes"
                PanelHerramientas.Controls.Item(controlSeleccionado).Font = fuenteOriginal
                For Each c As Control In PanelHerramientas.Controls
                    RemoveHandler c.MouseMove, AddressOf Me.ControlOnMouseDown
                    AddHandler c.MouseMove, AddressOf Me.ControlOnMouseDown
                Next
            Case "Label_Caracteristicas_Numero_Garajes_lb"
                AddHandler Me.Panel1.Controls.Item(Me.controlSeleccionado).MouseDoubleClick, AddressOf Me.clickGenerico_MouseDClickLabel
                AddHandler Me.Panel1.Controls.Item(Me.controlSeleccionado).MouseClick, AddressOf Me.clickGenerico_MouseClick
                AddHandler Me.Panel1.Controls.Item(Me.controlSeleccionado).MouseDown, AddressOf Me.downGenerico_MouseDown
                AddHandler Me.Panel1.Controls.Item(Me.controlSeleccionado).MouseMove, AddressOf Me.moveGenerico_MouseMove
                Me.Panel1.Controls.Item(Me.controlSeleccionado).Dispose()
            ' (9, 96), 18 pixels under Numero_Garajes.
            Case "Label_Caracteristicas_Numero_Baños"
                p.X = 9
                p.Y = 96

                PanelHerramientas.Controls.Add(Me.Panel1.Controls.Item(controlSeleccionado))
                PanelHerramientas.Controls.Item(controlSeleccionado).Location = p
                ' The caption keeps the ñ of the Name as spelled in the Case string.
                PanelHerramientas.Controls.Item(controlSeleccionado).Text = "Numero_Baños"
                PanelHerramientas.Controls.Item(controlSeleccionado).Font = fuenteOriginal
                For Each c As Control In PanelHerramientas.Controls
                    RemoveHandler c.MouseMove, AddressOf Me.ControlOnMouseDown
                    AddHandler c.MouseMove, AddressOf Me.ControlOnMouseDown
                Next
            Case "Label_Caracteristicas_Numero_Baños_lb"
                AddHandler Me.Panel1.Controls.Item(Me.controlSeleccionado).MouseDoubleClick, AddressOf Me.clickGenerico_MouseDClickLabel
                AddHandler Me.Panel1.Controls.Item(Me.controlSeleccionado).MouseClick, AddressOf Me.clickGenerico_MouseClick
                AddHandler Me.Panel1.Controls.Item(Me.controlSeleccionado).MouseDown, AddressOf Me.downGenerico_MouseDown
                AddHandler Me.Panel1.Controls.Item(Me.controlSeleccionado).MouseMove, AddressOf Me.moveGenerico_MouseMove
                Me.Panel1.Controls.Item(Me.controlSeleccionado).Dispose()
            ' (9, 113), a 17-pixel step.
            Case "Label_Caracteristicas_Numero_Aseos"
                p.X = 9
                p.Y = 113

                PanelHerramientas.Controls.Add(Me.Panel1.Controls.Item(controlSeleccionado))
                PanelHerramientas.Controls.Item(controlSeleccionado).Location = p
                PanelHerramientas.Controls.Item(controlSeleccionado).Text = "Numero_Aseos"
                PanelHerramientas.Controls.Item(controlSeleccionado).Font = fuenteOriginal
                For Each c As Control In PanelHerramientas.Controls
                    RemoveHandler c.MouseMove, AddressOf Me.ControlOnMouseDown
                    AddHandler c.MouseMove, AddressOf Me.ControlOnMouseDown
                Next
            Case "Label_Caracteristicas_Numero_Aseos_lb"
                AddHandler Me.Panel1.Controls.Item(Me.controlSeleccionado).MouseDoubleClick, AddressOf Me.clickGenerico_MouseDClickLabel
                AddHandler Me.Panel1.Controls.Item(Me.controlSeleccionado).MouseClick, AddressOf Me.clickGenerico_MouseClick
                AddHandler Me.Panel1.Controls.Item(Me.controlSeleccionado).MouseDown, AddressOf Me.downGenerico_MouseDown
                AddHandler Me.Panel1.Controls.Item(Me.controlSeleccionado).MouseMove, AddressOf Me.moveGenerico_MouseMove
                Me.Panel1.Controls.Item(Me.controlSeleccionado).Dispose()
            ' (9, 130), a 17-pixel step.
            Case "Label_Caracteristicas_Numero_Trasteros"
                p.X = 9
                p.Y = 130

                PanelHerramientas.Controls.Add(Me.Panel1.Controls.Item(controlSeleccionado))
                PanelHerramientas.Controls.Item(controlSeleccionado).Location = p
                PanelHerramientas.Controls.Item(controlSeleccionado).Text = "Numero_Trasteros"
                PanelHerramientas.Controls.Item(controlSeleccionado).Font = fuenteOriginal
                ' Each move re-runs the wiring loop over the whole column, so a control that was
                ' returned earlier is unsubscribed and resubscribed again and still ends with one
                ' handler.
                For Each c As Control In PanelHerramientas.Controls
                    RemoveHandler c.MouseMove, AddressOf Me.ControlOnMouseDown
                    AddHandler c.MouseMove, AddressOf Me.ControlOnMouseDown
                Next
            Case "Label_Caracteristicas_Numero_Trasteros_lb"
                AddHandler Me.Panel1.Controls.Item(Me.controlSeleccionado).MouseDoubleClick, AddressOf Me.clickGenerico_MouseDClickLabel
                AddHandler Me.Panel1.Controls.Item(Me.controlSeleccionado).MouseClick, AddressOf Me.clickGenerico_MouseClick
                AddHandler Me.Panel1.Controls.Item(Me.controlSeleccionado).MouseDown, AddressOf Me.downGenerico_MouseDown
                AddHandler Me.Panel1.Controls.Item(Me.controlSeleccionado).MouseMove, AddressOf Me.moveGenerico_MouseMove
                Me.Panel1.Controls.Item(Me.controlSeleccionado).Dispose()
            ' (9, 148), an 18-pixel step.
            Case "Label_Caracteristicas_Numero_Ascensores"
                p.X = 9
                p.Y = 148

                PanelHerramientas.Controls.Add(Me.Panel1.Controls.Item(controlSeleccionado))
                PanelHerramientas.Controls.Item(controlSeleccionado).Location = p
                PanelHerramientas.Controls.Item(controlSeleccionado).Text = "Numero_Ascensores"
                PanelHerramientas.Controls.Item(controlSeleccionado).Font = fuenteOriginal
                For Each c As Control In PanelHerramientas.Controls
                    RemoveHandler c.MouseMove, AddressOf Me.ControlOnMouseDown
                    AddHandler c.MouseMove, AddressOf Me.ControlOnMouseDown
                Next
            Case "Label_Caracteristicas_Numero_Ascensores_lb"
                AddHandler Me.Panel1.Controls.Item(Me.controlSeleccionado).MouseDoubleClick, AddressOf Me.clickGenerico_MouseDClickLabel
                AddHandler Me.Panel1.Controls.Item(Me.controlSeleccionado).MouseClick, AddressOf Me.clickGenerico_MouseClick
                AddHandler Me.Panel1.Controls.Item(Me.controlSeleccionado).MouseDown, AddressOf Me.downGenerico_MouseDown
                AddHandler Me.Panel1.Controls.Item(Me.controlSeleccionado).MouseMove, AddressOf Me.moveGenerico_MouseMove
                Me.Panel1.Controls.Item(Me.controlSeleccionado).Dispose()
            ' This Name begins with Label1_ rather than Label_, and the Case string must keep that
            ' prefix. The restored caption still drops it, giving Calificacion_Energetica at (9,
            ' 166).
            Case "Label1_Caracteristicas_Calificacion_Energetica"
                p.X = 9
                p.Y = 166

                PanelHerramientas.Controls.Add(Me.Panel1.Controls.Item(controlSeleccionado))
                PanelHerramientas.Controls.Item(controlSeleccionado).Location = p
                PanelHerramientas.Controls.Item(controlSeleccionado).Text = "Calificacion_Energetica"
                PanelHerramientas.Controls.Item(controlSeleccionado).Font = fuenteOriginal
                For Each c As Control In PanelHerramientas.Controls
                    RemoveHandler c.MouseMove, AddressOf Me.ControlOnMouseDown
                    AddHandler c.MouseMove, AddressOf Me.ControlOnMouseDown
                Next
            Case "Label1_Caracteristicas_Calificacion_Energetica_lb"
                AddHandler Me.Panel1.Controls.Item(Me.controlSeleccionado).MouseDoubleClick, AddressOf Me.clickGenerico_MouseDClickLabel
                AddHandler Me.Panel1.Controls.Item(Me.controlSeleccionado).MouseClick, AddressOf Me.clickGenerico_MouseClick
                AddHandler Me.Panel1.Controls.Item(Me.controlSeleccionado).MouseDown, AddressOf Me.downGenerico_MouseDown
                AddHandler Me.Panel1.Controls.Item(Me.controlSeleccionado).MouseMove, AddressOf Me.moveGenerico_MouseMove
                Me.Panel1.Controls.Item(Me.controlSeleccionado).Dispose()

            ' The FOLLETO labels continue the same column at (9, 184), 18 pixels under
            ' Calificacion_Energetica.
            Case "Label_FOLLETO_Titulo_Explicacion_General"
                p.X = 9
                p.Y = 184

                PanelHerramientas.Controls.Add(Me.Panel1.Controls.Item(controlSeleccionado))
                PanelHerramientas.Controls.Item(controlSeleccionado).Location = p
                ' The caption removes Label_FOLLETO_ and keeps the rest of the Name.
                PanelHerramientas.Controls.Item(controlSeleccionado).Text = "Titulo_Explicacion_General"
                PanelHerramientas.Controls.Item(controlSeleccionado).Font = fuenteOriginal
                For Each c As Control In PanelHerramientas.Controls
                    RemoveHandler c.MouseMove, AddressOf Me.ControlOnMouseDown
                    AddHandler c.MouseMove, AddressOf Me.ControlOnMouseDown
                Next
            Case "Label_FOLLETO_Titulo_Explicacion_General_lb"
                AddHandler Me.Panel1.Controls.Item(Me.controlSeleccionado).MouseDoubleClick, AddressOf Me.clickGenerico_MouseDClickLabel
                AddHandler Me.Panel1.Controls.Item(Me.controlSeleccionado).MouseClick, AddressOf Me.clickGenerico_MouseClick
                AddHandler Me.Panel1.Controls.Item(Me.controlSeleccionado).MouseDown, AddressOf Me.downGenerico_MouseDown
                AddHandler Me.Panel1.Controls.Item(Me.controlSeleccionado).MouseMove, AddressOf Me.moveGenerico_MouseMove
                Me.Panel1.Controls.Item(Me.controlSeleccionado).Dispose()

            ' (9, 202), another 18-pixel step.
            Case "Label_FOLLETO_Explicacion_General"
                p.X = 9
                p.Y = 202

                PanelHerramientas.Controls.Add(Me.Panel1.Controls.Item(controlSeleccionado))
                PanelHerramientas.Controls.Item(controlSeleccionado).Location = p
                PanelHerramientas.Controls.Item(controlSeleccionado).Text = "Explicacion_General"
                PanelHerramientas.Controls.Item(controlSeleccionado).Font = fuenteOriginal
                For Each c As Control In PanelHerramientas.Controls
                    RemoveHandler c.MouseMove, AddressOf Me.ControlOnMouseDown
                    AddHandler c.MouseMove, AddressOf Me.ControlOnMouseDown
                Next
            Case "Label_FOLLETO_Explicacion_General_lb"
                AddHandler Me.Panel1.Controls.Item(Me.controlSeleccionado).MouseDoubleClick, AddressOf Me.clickGenerico_MouseDClickLabel
                AddHandler Me.Panel1.Controls.Item(Me.controlSeleccionado).MouseClick, AddressOf Me.clickGenerico_MouseClick
                AddHandler Me.Panel1.Controls.Item(Me.controlSeleccionado).MouseDown, AddressOf Me.downGenerico_MouseDown
                AddHandler Me.Panel1.Controls.Item(Me.controlSeleccionado).MouseMove, AddressOf Me.moveGenerico_MouseMove
                Me.Panel1.Controls.Item(Me.controlSeleccionado).Dispose()

            ' The SituacionInmueble labels switch to 16-pixel spacing: 220, 236, 252, 268, 284,
            ' 300, 316, 332. The caption Calle is the Name minus Label_SituacionInmueble_.
            Case "Label_SituacionInmueble_Calle"
                p.X = 9
                p.Y = 220

                PanelHerramientas.Controls.Add(Me.Panel1.Controls.Item(controlSeleccionado))
                PanelHerramientas.Controls.Item(controlSeleccionado).Location = p
                PanelHerramientas.Controls.Item(controlSeleccionado).Text = "Calle"
                PanelHerramientas.Controls.Item(controlSeleccionado).Font = fuenteOriginal
                For Each c As Control In PanelHerramientas.Controls
                    RemoveHandler c.MouseMove, AddressOf Me.ControlOnMouseDown
                    AddHandler c.MouseMove, AddressOf Me.ControlOnMouseDown
                Next
            Case "Label_SituacionInmueble_Calle_lb"
                AddHandler Me.Panel1.Controls.Item(Me.controlSeleccionado).MouseDoubleClick, AddressOf Me.clickGenerico_MouseDClickLabel
                AddHandler Me.Panel1.Controls.Item(Me.controlSeleccionado).MouseClick, AddressOf Me.clickGenerico_MouseClick
                AddHandler Me.Panel1.Controls.Item(Me.controlSeleccionado).MouseDown, AddressOf Me.downGenerico_MouseDown
                AddHandler Me.Panel1.Controls.Item(Me.controlSeleccionado).MouseMove, AddressOf Me.moveGenerico_MouseMove
                Me.Panel1.Controls.Item(Me.controlSeleccionado).Dispose()
            ' (9, 236), 16 pixels under Calle.
            Case "Label_SituacionInmueble_Numero"
                p.X = 9
                p.Y = 236

                PanelHerramientas.Controls.Add(Me.Panel1.Controls.Item(controlSeleccionado))
                PanelHerramientas.Controls.Item(controlSeleccionado).Location = p
                PanelHerramientas.Controls.Item(controlSeleccionado).Text = "Numero"
                PanelHerramientas.Controls.Item(controlSeleccionado).Font = fuenteOriginal
                For Each c As Control In PanelHerramientas.Controls
                    RemoveHandler c.MouseMove, AddressOf Me.ControlOnMouseDown
                    AddHandler c.MouseMove, AddressOf Me.ControlOnMouseDown
                Next
            Case "Label_SituacionInmueble_Numero_lb"
                AddHandler Me.Panel1.Controls.Item(Me.controlSeleccionado).MouseDoubleClick, AddressOf Me.clickGenerico_MouseDClickLabel
                AddHandler Me.Panel1.Controls.Item(Me.controlSeleccionado).MouseClick, AddressOf Me.clickGenerico_MouseClick
                AddHandler Me.Panel1.Controls.Item(Me.controlSeleccionado).MouseDown, AddressOf Me.downGenerico_MouseDown
                AddHandler Me.Panel1.Controls.Item(Me.controlSeleccionado).MouseMove, AddressOf Me.moveGenerico_MouseMove
                Me.Panel1.Controls.Item(Me.controlSeleccionado).Dispose()
            ' (9, 252).
            Case "Label_SituacionInmueble_Portal"
                p.X = 9
                p.Y = 252

                PanelHerramientas.Controls.Add(Me.Panel1.Controls.Item(controlSeleccionado))
                PanelHerramientas.Controls.Item(controlSeleccionado).Location = p
                PanelHerramientas.Controls.Item(controlSeleccionado).Text = "Portal"
                PanelHerramientas.Controls.Item(controlSeleccionado).Font = fuenteOriginal
                For Each c As Control In PanelHerramientas.Controls
                    RemoveHandler c.MouseMove, AddressOf Me.ControlOnMouseDown
                    AddHandler c.MouseMove, AddressOf Me.ControlOnMouseDown
                Next
            Case "Label_SituacionInmueble_Portal_lb"
                AddHandler Me.Panel1.Controls.Item(Me.controlSeleccionado).MouseDoubleClick, AddressOf Me.clickGenerico_MouseDClickLabel
                AddHandler Me.Panel1.Controls.Item(Me.controlSeleccionado).MouseClick, AddressOf Me.clickGenerico_MouseClick
                AddHandler Me.Panel1.Controls.Item(Me.controlSeleccionado).MouseDown, AddressOf Me.downGenerico_MouseDown
                AddHandler Me.Panel1.Controls.Item(Me.controlSeleccionado).MouseMove, AddressOf Me.moveGenerico_MouseMove
                Me.Panel1.Controls.Item(Me.controlSeleccionado).Dispose()
            ' (9, 268).
            Case "Label_SituacionInmueble_Planta"
                p.X = 9
                p.Y = 268

                PanelHerramientas.Controls.Add(Me.Panel1.Controls.Item(controlSeleccionado))
                PanelHerramientas.Controls.Item(controlSeleccionado).Location = p
                PanelHerramientas.Controls.Item(controlSeleccionado).Text = "Planta"
                PanelHerramientas.Controls.Item(controlSeleccionado).Font = fuenteOriginal
                For Each c As Control In PanelHerramientas.Controls
                    RemoveHandler c.MouseMove, AddressOf Me.ControlOnMouseDown
                    AddHandler c.MouseMove, AddressOf Me.ControlOnMouseDown
                Next
            Case "Label_SituacionInmueble_Planta_lb"
                AddHandler Me.Panel1.Controls.Item(Me.controlSeleccionado).MouseDoubleClick, AddressOf Me.clickGenerico_MouseDClickLabel
                AddHandler Me.Panel1.Controls.Item(Me.controlSeleccionado).MouseClick, AddressOf Me.clickGenerico_MouseClick
                AddHandler Me.Panel1.Controls.Item(Me.controlSeleccionado).MouseDown, AddressOf Me.downGenerico_MouseDown
                AddHandler Me.Panel1.Controls.Item(Me.controlSeleccionado).MouseMove, AddressOf Me.moveGenerico_MouseMove
                Me.Panel1.Controls.Item(Me.controlSeleccionado).Dispose()
            ' (9, 284).
            Case "Label_SituacionInmueble_Letra"
                p.X = 9
                p.Y = 284

                PanelHerramientas.Controls.Add(Me.Panel1.Controls.Item(controlSeleccionado))
                PanelHerramientas.Controls.Item(controlSeleccionado).Location = p
                PanelHerramientas.Controls.Item(controlSeleccionado).Text = "Letra"
                PanelHerramientas.Controls.Item(controlSeleccionado).Font = fuenteOriginal
                For Each c As Control In PanelHerramientas.Controls
                    RemoveHandler c.MouseMove, AddressOf Me.ControlOnMouseDown
                    AddHandler c.MouseMove, AddressOf Me.ControlOnMouseDown
                Next
            Case "Label_SituacionInmueble_Letra_lb"
                AddHandler Me.Panel1.Controls.Item(Me.controlSeleccionado).MouseDoubleClick, AddressOf Me.clickGenerico_MouseDClickLabel
                AddHandler Me.Panel1.Controls.Item(Me.controlSeleccionado).MouseClick, AddressOf Me.clickGenerico_MouseClick
                AddHandler Me.Panel1.Controls.Item(Me.controlSeleccionado).MouseDown, AddressOf Me.downGenerico_MouseDown
                AddHandler Me.Panel1.Controls.Item(Me.controlSeleccionado).MouseMove, AddressOf Me.moveGenerico_MouseMove
                Me.Panel1.Controls.Item(Me.controlSeleccionado).Dispose()
            ' (9, 300).
            Case "Label_SituacionInmueble_Localidad"
                p.X = 9
                p.Y = 300

                PanelHerramientas.Controls.Add(Me.Panel1.Controls.Item(controlSeleccionado))
                PanelHerramientas.Controls.Item(controlSeleccionado).Location = p
                PanelHerramientas.Controls.Item(controlSeleccionado).Text = "Localidad"
                PanelHerramientas.Controls.Item(controlSeleccionado).Font = fuenteOriginal
                For Each c As Control In PanelHerramientas.Controls
                    RemoveHandler c.MouseMove, AddressOf Me.ControlOnMouseDown
                    AddHandler c.MouseMove, AddressOf Me.ControlOnMouseDown
                Next
            Case "Label_SituacionInmueble_Localidad_lb"
                AddHandler Me.Panel1.Controls.Item(Me.controlSeleccionado).MouseDoubleClick, AddressOf Me.clickGenerico_MouseDClickLabel
                AddHandler Me.Panel1.Controls.Item(Me.controlSeleccionado).MouseClick, AddressOf Me.clickGenerico_MouseClick
                AddHandler Me.Panel1.Controls.Item(Me.controlSeleccionado).MouseDown, AddressOf Me.downGenerico_MouseDown
                AddHandler Me.Panel1.Controls.Item(Me.controlSeleccionado).MouseMove, AddressOf Me.moveGenerico_MouseMove
                Me.Panel1.Controls.Item(Me.controlSeleccionado).Dispose()
            ' (9, 316).
            Case "Label_SituacionInmueble_Provincia"
                p.X = 9
                p.Y = 316

                PanelHerramientas.Controls.Add(Me.Panel1.Controls.Item(controlSeleccionado))
                PanelHerramientas.Controls.Item(controlSeleccionado).Location = p
                PanelHerramientas.Controls.Item(controlSeleccionado).Text = "Provincia"
                PanelHerramientas.Controls.Item(controlSeleccionado).Font = fuenteOriginal
                For Each c As Control In PanelHerramientas.Controls
                    RemoveHandler c.MouseMove, AddressOf Me.ControlOnMouseDown
                    AddHandler c.MouseMove, AddressOf Me.ControlOnMouseDown
                Next
            Case "Label_SituacionInmueble_Provincia_lb"
                AddHandler Me.Panel1.Controls.Item(Me.controlSeleccionado).MouseDoubleClick, AddressOf Me.clickGenerico_MouseDClickLabel
                AddHandler Me.Panel1.Controls.Item(Me.controlSeleccionado).MouseClick, AddressOf Me.clickGenerico_MouseClick
                AddHandler Me.Panel1.Controls.Item(Me.controlSeleccionado).MouseDown, AddressOf Me.downGenerico_MouseDown
                AddHandler Me.Panel1.Controls.Item(Me.controlSeleccionado).MouseMove, AddressOf Me.moveGenerico_MouseMove
                Me.Panel1.Controls.Item(Me.controlSeleccionado).Dispose()
            ' (9, 332), the last SituacionInmueble slot.
            Case "Label_SituacionInmueble_Zona"
                p.X = 9
                p.Y = 332

                PanelHerramientas.Controls.Add(Me.Panel1.Controls.Item(controlSeleccionado))
                PanelHerramientas.Controls.Item(controlSeleccionado).Location = p
                PanelHerramientas.Controls.Item(controlSeleccionado).Text = "Zona"
                PanelHerramientas.Controls.Item(controlSeleccionado).Font = fuenteOriginal
                For Each c As Control In PanelHerramientas.Controls
                    RemoveHandler c.MouseMove, AddressOf Me.ControlOnMouseDown
                    AddHandler c.MouseMove, AddressOf Me.ControlOnMouseDown
                Next
            Case "Label_SituacionInmueble_Zona_lb"
                AddHandler Me.Panel1.Controls.Item(Me.controlSeleccionado).MouseDoubleClick, AddressOf Me.clickGenerico_MouseDClickLabel
                AddHandler Me.Panel1.Controls.Item(Me.controlSeleccionado).MouseClick, AddressOf Me.clickGenerico_MouseClick
                AddHandler Me.Panel1.Controls.Item(Me.controlSeleccionado).MouseDown, AddressOf Me.downGenerico_MouseDown
                AddHandler Me.Panel1.Controls.Item(Me.controlSeleccionado).MouseMove, AddressOf Me.moveGenerico_MouseMove
                Me.Panel1.Controls.Item(Me.controlSeleccionado).Dispose()

                'Nuevos para ventas
            Case "Label_Ventas_Precio_Venta"
                ' (9, 348), keeping the 16-pixel spacing after Zona at 332. The caption drops
                ' Label_Ventas_ and keeps Precio_Venta.
                p.X = 9
                p.Y = 348

                PanelHerramientas.Controls.Add(Me.Panel1.Controls.Item(controlSeleccionado))
                PanelHerramientas.Controls.Item(controlSeleccionado).Location = p
                PanelHerramientas.Controls.Item(controlSeleccionado).Text = "Precio_Venta"
                PanelHerramientas.Controls.Item(controlSeleccionado).Font = fuenteOriginal
                For Each c As Control In PanelHerramientas.Controls
                    RemoveHandler c.MouseMove, AddressOf Me.ControlOnMouseDown
                    AddHandler c.MouseMove, AddressOf Me.ControlOnMouseDown
                Next
            Case "Label_Ventas_Precio_Venta_lb"
                AddHandler Me.Panel1.Controls.Item(Me.controlSeleccionado).MouseDoubleClick, AddressOf Me.clickGenerico_MouseDClickLabel
                AddHandler Me.Panel1.Controls.Item(Me.controlSeleccionado).MouseClick, AddressOf Me.clickGenerico_MouseClick
                AddHandler Me.Panel1.Controls.Item(Me.controlSeleccionado).MouseDown, AddressOf Me.downGenerico_MouseDown
                AddHandler Me.Panel1.Controls.Item(Me.controlSeleccionado).MouseMove, AddressOf Me.moveGenerico_MouseMove
                Me.Panel1.Controls.Item(Me.controlSeleccionado).Dispose()
            ' Last fixed slot, (9, 364). Unlike the other groups, the caption keeps the Alquiler_
            ' part and strips only Label_, giving Alquiler_Importe_General.
            Case "Label_Alquiler_Importe_General"
                p.X = 9
                p.Y = 364

                PanelHerramientas.Controls.Add(Me.Panel1.Controls.Item(controlSeleccionado))
                PanelHerramientas.Controls.Item(controlSeleccionado).Location = p
                PanelHerramientas.Controls.Item(controlSeleccionado).Text = "Alquiler_Importe_General"
                PanelHerramientas.Controls.Item(controlSeleccionado).Font = fuenteOriginal
                For Each c As Control In PanelHerramientas.Controls
                    RemoveHandler c.MouseMove, AddressOf Me.ControlOnMouseDown
                    AddHandler c.MouseMove, AddressOf Me.ControlOnMouseDown
                Next
            Case "Label_Alquiler_Importe_General_lb"
                AddHandler Me.Panel1.Controls.Item(Me.controlSeleccionado).MouseDoubleClick, AddressOf Me.clickGenerico_MouseDClickLabel
                AddHandler Me.Panel1.Controls.Item(Me.controlSeleccionado).MouseClick, AddressOf Me.clickGenerico_MouseClick
                AddHandler Me.Panel1.Controls.Item(Me.controlSeleccionado).MouseDown, AddressOf Me.downGenerico_MouseDown
                AddHandler Me.Panel1.Controls.Item(Me.controlSeleccionado).MouseMove, AddressOf Me.moveGenerico_MouseMove
                Me.Panel1.Controls.Item(Me.controlSeleccionado).Dispose()

            ' Any name without its own Case, including controls created on Panel1 outside this
            ' list, takes the _lb path. It is disposed rather than sent back to the tool column,
            ' and this still requires controlSeleccionado to name a control currently in Panel1.
            Case Else
                AddHandler Me.Panel1.Controls.Item(Me.controlSeleccionado).MouseDoubleClick, AddressOf Me.clickGenerico_MouseDClickLabel
                AddHandler Me.Panel1.Controls.Item(Me.controlSeleccionado).MouseClick, AddressOf Me.clickGenerico_MouseClick
                AddHandler Me.Panel1.Controls.Item(Me.controlSeleccionado).MouseDown, AddressOf Me.downGenerico_MouseDown
                AddHandler Me.Panel1.Controls.Item(Me.controlSeleccionado).MouseMove, AddressOf Me.moveGenerico_MouseMove
                ' Nothing in this method clears or changes controlSeleccionado, so after any
                ' branch it still holds the Name that was just moved or disposed.
                Me.Panel1.Controls.Item(Me.controlSeleccionado).Dispose()
        End Select

    End Sub

End Class
