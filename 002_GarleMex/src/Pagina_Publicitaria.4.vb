' Lets the user move and resize text labels on the form with the mouse, and opens the text tool
' panel for a label when it is clicked. Each label has the same set of handlers: MouseDown picks a
' mode from the label's current cursor (Hand moves it, PanSE resizes it from the bottom-right
' corner), records a pointer offset in x1/y1, sets Pulsado and prepends a short tag to
' Cadena_Orden_Z. MouseMove then applies the offset while Pulsado is set, and MouseUp clears it.
' Click stores the label in Control_Texto_Seleccionado, shows Group_HerramientasTexto at a fixed
' spot, and toggles RadioButton9. x1, y1 and Pulsado are single fields shared by every label here.
Imports DevExpress.XtraEditors.Controls
Partial Class Pagina_Publicitaria
    Inherits System.Windows.Forms.Form

#Region "Manejo de Labels"

    ''' <summary>
    ''' Starts a move or resize gesture. It does not set the cursor itself; it only reads whatever
    ''' cursor was assigned to the label before the press.
    ''' </summary>
    Private Sub Label_Caracteristicas_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label_Caracteristicas.MouseDown

        ' Hand means move and PanSE means resize from the bottom-right corner. Any other cursor
        ' only removes the border and leaves Pulsado as it was.
        Select Case Label_Caracteristicas.Cursor
            Case Cursors.Hand
                Label_Caracteristicas.BringToFront()
                ' Each press adds the label's tag at the front of the string, so the newest entry
                ' comes first. Earlier tags for the same label are kept, so the string grows by
                ' one tag per press.
                Cadena_Orden_Z = "LC|" & Cadena_Orden_Z
                Label_Caracteristicas.BorderStyle = BorderStyles.Simple
                ' For a move, x1/y1 hold the grab point inside the label, so the label keeps the
                ' same point under the pointer while it moves.
                x1 = e.X
                y1 = e.Y
                Pulsado = True

            Case Cursors.PanSE
                Label_Caracteristicas.BringToFront()
                Cadena_Orden_Z = "LC|" & Cadena_Orden_Z
                Label_Caracteristicas.BorderStyle = BorderStyles.Simple
                ' For a resize, x1/y1 hold the gap between the pointer and the right and bottom
                ' edges. Example: Width 120 and a press at e.X 115 give x1 = 5.
                x1 = Label_Caracteristicas.Width - e.X
                y1 = Label_Caracteristicas.Height - e.Y
                Pulsado = True

            ' The press starts no gesture, and the border is cleared instead of highlighted.
            Case Else
                Label_Caracteristicas.BorderStyle = BorderStyles.NoBorder

        End Select

    End Sub

    ''' <summary>
    ''' Acts only while Pulsado is set. Windows Forms captures the mouse for the control that got
    ''' the press, so these moves keep coming to this label until release.
    ''' </summary>
    Private Sub Label_Caracteristicas_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label_Caracteristicas.MouseMove

        Select Case Label_Caracteristicas.Cursor
            Case Cursors.Hand
                If Pulsado Then
                    Label_Caracteristicas.BringToFront()
                    ' e.X is relative to the label, which moves with it. Example: with x1 = 10, a
                    ' move to e.X 25 adds 15 to Left, and the pointer sits back at 10 inside the
                    ' label.
                    Label_Caracteristicas.Left = Label_Caracteristicas.Left - (x1 - e.X)
                    Label_Caracteristicas.Top = Label_Caracteristicas.Top - (y1 - e.Y)
                Else
                    Return
                End If

            Case Cursors.PanSE
                If Pulsado Then
                    Label_Caracteristicas.BringToFront()
                    ' Keeps the press-time gap to the corner. Example: with x1 = 5, a move to e.X
                    ' 140 gives Width 145, so the edge stays 5 pixels past the pointer.
                    Label_Caracteristicas.Width = x1 + e.X
                    Label_Caracteristicas.Height = y1 + e.Y
                Else
                    Return
                End If

            ' With any other cursor, movement never changes position or size, even if Pulsado is
            ' still set.
            Case Else
                Return

        End Select

    End Sub

    ''' <summary>
    ''' Ends the gesture only when the cursor is Hand or PanSE. With any other cursor Pulsado stays
    ''' as it was. The Simple border set on press is not cleared here.
    ''' </summary>
    Private Sub Label_Caracteristicas_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label_Caracteristicas.MouseUp

        Select Case Label_Caracteristicas.Cursor

            Case Cursors.Hand
                Pulsado = False

            Case Cursors.PanSE
                Pulsado = False

        End Select

    End Sub

    ''' <summary>
    ''' Opens the text tools for this label. Nothing happens if the text panel is already open, or
    ''' if the image or other tool panel is showing.
    ''' </summary>
    Private Sub Label_Zona_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label_Zona.Click

        '   '' Si el control ya esta activo, no hacemos nada
        If Group_HerramientasTexto.Visible = True Then Exit Sub

        ' Uses a non-short-circuit Or, so both Visible properties are read. Either panel being
        ' visible blocks the selection.
        If Group_HerramientasImagenes.Visible = True Or Group_HerramientasOtras.Visible = True Then
            '' No hacemos nada este control va anexado a una imagen, en futuras versiones podra desvincularse,
            '' Cambiar la imagen
            Exit Sub
        End If

        ' Hides both other tool panels, so only the text panel is visible when this handler
        ' finishes.
        Group_HerramientasOtras.Visible = False
        Group_HerramientasImagenes.Visible = False

        ' Records which label the text tools will act on. Each Click handler here assigns its own
        ' label.
        Control_Texto_Seleccionado = Label_Zona

        ' Places the panel at a fixed pixel position in its parent's coordinates, the same
        ' position used by every Click handler here.
        Group_HerramientasTexto.Left = 768
        Group_HerramientasTexto.Top = 391
        Group_HerramientasTexto.Visible = True

        ' Clearing and then setting the button makes Checked really change to True, so its
        ' CheckedChanged handlers run even if it was already checked.
        RadioButton9.Checked = False
        ' Processes pending window messages between the two changes so each one is handled before
        ' the next is made.
        System.Windows.Forms.Application.DoEvents()
        RadioButton9.Checked = True
        System.Windows.Forms.Application.DoEvents()

    End Sub

    ''' <summary>
    ''' Same press pattern as Label_Caracteristicas, writing the tag "LZ|".
    ''' </summary>
    Private Sub Label_Zona_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label_Zona.MouseDown

        ' Here the offsets are taken from Label_Zona's own size and the press point.
        Select Case Label_Zona.Cursor
            Case Cursors.Hand
                Label_Zona.BringToFront()
                Cadena_Orden_Z = "LZ|" & Cadena_Orden_Z
                Label_Zona.BorderStyle = BorderStyles.Simple
                x1 = e.X
                y1 = e.Y
                Pulsado = True

            Case Cursors.PanSE
                Label_Zona.BringToFront()
                Cadena_Orden_Z = "LZ|" & Cadena_Orden_Z
                Label_Zona.BorderStyle = BorderStyles.Simple
                ' Example: Height 40 and a press at e.Y 36 give y1 = 4, so later moves keep the
                ' bottom edge 4 pixels below the pointer.
                x1 = Label_Zona.Width - e.X
                y1 = Label_Zona.Height - e.Y
                Pulsado = True

            Case Else
                Label_Zona.BorderStyle = BorderStyles.NoBorder

        End Select

    End Sub

    ''' <summary>
    ''' Follows the same move and resize arithmetic as Label_Caracteristicas, using the x1/y1 stored
    ''' by Label_Zona_MouseDown.
    ''' </summary>
    Private Sub Label_Zona_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label_Zona.MouseMove

        Select Case Label_Zona.Cursor
            Case Cursors.Hand
                If Pulsado Then
                    Label_Zona.BringToFront()
                    ' Example: x1 = 30 and a move to e.X 22 give Left - 8, so the label moves left
                    ' by 8 pixels.
                    Label_Zona.Left = Label_Zona.Left - (x1 - e.X)
                    Label_Zona.Top = Label_Zona.Top - (y1 - e.Y)
                Else
                    Return
                End If

            Case Cursors.PanSE
                If Pulsado Then
                    Label_Zona.BringToFront()
                    ' Width and Height are set separately, so each assignment can trigger its own
                    ' resize of the label.
                    Label_Zona.Width = x1 + e.X
                    Label_Zona.Height = y1 + e.Y
                Else
                    Return
                End If

            Case Else
                Return

        End Select

    End Sub

    ''' <summary>
    ''' Clears the shared Pulsado, which also stops a gesture that any other label here considers
    ''' active.
    ''' </summary>
    Private Sub Label_Zona_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label_Zona.MouseUp

        Select Case Label_Zona.Cursor

            Case Cursors.Hand
                Pulsado = False

            Case Cursors.PanSE
                Pulsado = False

        End Select

    End Sub

    ''' <summary>
    ''' Same selection rules as Label_Zona_Click, but the text tools target the value label.
    ''' </summary>
    Private Sub Label_Zona_Value_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label_Zona_Value.Click

        '   '' Si el control ya esta activo, no hacemos nada
        If Group_HerramientasTexto.Visible = True Then Exit Sub

        If Group_HerramientasImagenes.Visible = True Or Group_HerramientasOtras.Visible = True Then
            '' No hacemos nada este control va anexado a una imagen, en futuras versiones podra desvincularse,
            '' Cambiar la imagen
            Exit Sub
        End If

        Group_HerramientasOtras.Visible = False
        Group_HerramientasImagenes.Visible = False

        ' Sets the value label, not its caption Label_Zona, as the target of later text
        ' formatting.
        Control_Texto_Seleccionado = Label_Zona_Value

        Group_HerramientasTexto.Left = 768
        Group_HerramientasTexto.Top = 391
        Group_HerramientasTexto.Visible = True

        RadioButton9.Checked = False
        System.Windows.Forms.Application.DoEvents()
        RadioButton9.Checked = True
        System.Windows.Forms.Application.DoEvents()

    End Sub

    ''' <summary>
    ''' Same press pattern, writing the tag "LZV|".
    ''' </summary>
    Private Sub Label_Zona_Value_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label_Zona_Value.MouseDown

        ' The tag "LZV|" in the summary above separates this label's entries from those of
        ' Label_Zona ("LZ|").
        Select Case Label_Zona_Value.Cursor
            Case Cursors.Hand
                Label_Zona_Value.BringToFront()
                Cadena_Orden_Z = "LZV|" & Cadena_Orden_Z
                Label_Zona_Value.BorderStyle = BorderStyles.Simple
                x1 = e.X
                y1 = e.Y
                Pulsado = True

            Case Cursors.PanSE
                Label_Zona_Value.BringToFront()
                Cadena_Orden_Z = "LZV|" & Cadena_Orden_Z
                Label_Zona_Value.BorderStyle = BorderStyles.Simple
                ' Stores the distance from the press point to the right and bottom edges, taken
                ' from the label's size at press time.
                x1 = Label_Zona_Value.Width - e.X
                y1 = Label_Zona_Value.Height - e.Y
                Pulsado = True

            Case Else
                Label_Zona_Value.BorderStyle = BorderStyles.NoBorder

        End Select

    End Sub

    ''' <summary>
    ''' Moving or resizing happens only between this label's MouseDown with Hand or PanSE and a
    ''' matching MouseUp.
    ''' </summary>
    Private Sub Label_Zona_Value_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label_Zona_Value.MouseMove

        Select Case Label_Zona_Value.Cursor
            Case Cursors.Hand
                If Pulsado Then
                    Label_Zona_Value.BringToFront()
                    Label_Zona_Value.Left = Label_Zona_Value.Left - (x1 - e.X)
                    Label_Zona_Value.Top = Label_Zona_Value.Top - (y1 - e.Y)
                Else
                    Return
                End If

            Case Cursors.PanSE
                If Pulsado Then
                    Label_Zona_Value.BringToFront()
                    ' A drag up and to the left past the corner makes x1 + e.X small or negative.
                    ' The result goes into Width and Height unchanged.
                    Label_Zona_Value.Width = x1 + e.X
                    Label_Zona_Value.Height = y1 + e.Y
                Else
                    Return
                End If

            Case Else
                Return

        End Select

    End Sub

    ''' <summary>
    ''' Ends the value label's gesture under the same cursor rule as the other MouseUp handlers.
    ''' </summary>
    Private Sub Label_Zona_Value_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label_Zona_Value.MouseUp

        Select Case Label_Zona_Value.Cursor

            Case Cursors.Hand
                Pulsado = False

            Case Cursors.PanSE
                Pulsado = False

        End Select

    End Sub

    ''' <summary>
    ''' Opens the text tools for the built-area caption, subject to the same panel-visibility
    ''' checks.
    ''' </summary>
    Private Sub Label_MetrosConstruidos_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label_MetrosConstruidos.Click

        '   '' Si el control ya esta activo, no hacemos nada
        If Group_HerramientasTexto.Visible = True Then Exit Sub

        If Group_HerramientasImagenes.Visible = True Or Group_HerramientasOtras.Visible = True Then
            '' No hacemos nada este control va anexado a una imagen, en futuras versiones podra desvincularse,
            '' Cambiar la imagen
            Exit Sub
        End If

        Group_HerramientasOtras.Visible = False
        Group_HerramientasImagenes.Visible = False

        ' Later edits made through the text panel are applied to whichever label is stored here.
        Control_Texto_Seleccionado = Label_MetrosConstruidos

        Group_HerramientasTexto.Left = 768
        Group_HerramientasTexto.Top = 391
        Group_HerramientasTexto.Visible = True

        RadioButton9.Checked = False
        System.Windows.Forms.Application.DoEvents()
        ' The final state is always Checked = True, whatever it was before the click.
        RadioButton9.Checked = True
        System.Windows.Forms.Application.DoEvents()

    End Sub

    ''' <summary>
    ''' Press handler for the built-area caption. It writes the tag "LMC|" and shares x1, y1 and
    ''' Pulsado with every other label.
    ''' </summary>
    Private Sub Label_MetrosConstruidos_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label_MetrosConstruidos.MouseDown

        Select Case Label_MetrosConstruidos.Cursor
            Case Cursors.Hand
                Label_MetrosConstruidos.BringToFront()
                ' Once BringToFront has run, the tag records that this label was the most recently
                ' raised one.
                Cadena_Orden_Z = "LMC|" & Cadena_Orden_Z
                Label_MetrosConstruidos.BorderStyle = BorderStyles.Simple
                x1 = e.X
                y1 = e.Y
                Pulsado = True

            Case Cursors.PanSE
                Label_MetrosConstruidos.BringToFront()
                Cadena_Orden_Z = "LMC|" & Cadena_Orden_Z
                Label_MetrosConstruidos.BorderStyle = BorderStyles.Simple
                ' The resize offset is set up the same way as for the other labels: the label's
                ' current size minus the press point.
                x1 = Label_MetrosConstruidos.Width - e.X
                y1 = Label_MetrosConstruidos.Height - e.Y
                Pulsado = True

            Case Else
                Label_MetrosConstruidos.BorderStyle = BorderStyles.NoBorder

        End Select

    End Sub

    ''' <summary>
    ''' Repositions or resizes the caption while the shared Pulsado is set.
    ''' </summary>
    Private Sub Label_MetrosConstruidos_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label_MetrosConstruidos.MouseMove

        Select Case Label_MetrosConstruidos.Cursor
            Case Cursors.Hand
                If Pulsado Then
                    Label_MetrosConstruidos.BringToFront()
                    ' Subtracting (x1 - e.X) is the same as adding e.X - x1, the pointer's shift
                    ' since the grab point.
                    Label_MetrosConstruidos.Left = Label_MetrosConstruidos.Left - (x1 - e.X)
                    Label_MetrosConstruidos.Top = Label_MetrosConstruidos.Top - (y1 - e.Y)
                Else
                    Return
                End If

            Case Cursors.PanSE
                If Pulsado Then
                    Label_MetrosConstruidos.BringToFront()
                    ' The caption grows or shrinks with the pointer while keeping the edge gap
                    ' from the press.
                    Label_MetrosConstruidos.Width = x1 + e.X
                    Label_MetrosConstruidos.Height = y1 + e.Y
                Else
                    Return
                End If

            Case Else
                Return

        End Select

    End Sub

    ''' <summary>
    ''' Like the other release handlers, it does not reset the border or the z-order string.
    ''' </summary>
    Private Sub Label_MetrosConstruidos_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label_MetrosConstruidos.MouseUp

        Select Case Label_MetrosConstruidos.Cursor

            Case Cursors.Hand
                Pulsado = False

            Case Cursors.PanSE
                Pulsado = False

        End Select

    End Sub

    ''' <summary>
    ''' Selects the built-area value label for text editing, under the same guards as its caption.
    ''' </summary>
    Private Sub Label_MetrosConstruidos_Value_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label_MetrosConstruidos_Value.Click

        '   '' Si el control ya esta activo, no hacemos nada
        If Group_HerramientasTexto.Visible = True Then Exit Sub

        If Group_HerramientasImagenes.Visible = True Or Group_HerramientasOtras.Visible = True Then
            '' No hacemos nada este control va anexado a una imagen, en futuras versiones podra desvincularse,
            '' Cambiar la imagen
            Exit Sub
        End If

        Group_HerramientasOtras.Visible = False
        Group_HerramientasImagenes.Visible = False

        ' The value label, not the caption, becomes the text tools' target.
        Control_Texto_Seleccionado = Label_MetrosConstruidos_Value

        Group_HerramientasTexto.Left = 768
        Group_HerramientasTexto.Top = 391
        Group_HerramientasTexto.Visible = True

        RadioButton9.Checked = False
        System.Windows.Forms.Application.DoEvents()
        RadioButton9.Checked = True
        System.Windows.Forms.Application.DoEvents()

    End Sub

    ''' <summary>
    ''' Press handler for the built-area value, tagged "LMCV|". Its tag begins with the caption's
    ''' tag "LMC", so a search for "LMC" without the bar would match both.
    ''' </summary>
    Private Sub Label_MetrosConstruidos_Value_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label_MetrosConstruidos_Value.MouseDown

        Select Case Label_MetrosConstruidos_Value.Cursor
            Case Cursors.Hand
                Label_MetrosConstruidos_Value.BringToFront()
                ' The "|" after each tag keeps "LMC|" and "LMCV|" apart when the string is split
                ' or searched.
                Cadena_Orden_Z = "LMCV|" & Cadena_Orden_Z
                Label_MetrosConstruidos_Value.BorderStyle = BorderStyles.Simple
                x1 = e.X
                y1 = e.Y
                Pulsado = True

            Case Cursors.PanSE
                Label_MetrosConstruidos_Value.BringToFront()
                Cadena_Orden_Z = "LMCV|" & Cadena_Orden_Z
                Label_MetrosConstruidos_Value.BorderStyle = BorderStyles.Simple
                x1 = Label_MetrosConstruidos_Value.Width - e.X
                y1 = Label_MetrosConstruidos_Value.Height - e.Y
                Pulsado = True

            Case Else
                Label_MetrosConstruidos_Value.BorderStyle = BorderStyles.NoBorder

        End Select

    End Sub

    ''' <summary>
    ''' Applies the offsets that Label_MetrosConstruidos_Value_MouseDown stored in x1 and y1.
    ''' </summary>
    Private Sub Label_MetrosConstruidos_Value_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label_MetrosConstruidos_Value.MouseMove

        Select Case Label_MetrosConstruidos_Value.Cursor
            Case Cursors.Hand
                If Pulsado Then
                    Label_MetrosConstruidos_Value.BringToFront()
                    Label_MetrosConstruidos_Value.Left = Label_MetrosConstruidos_Value.Left - (x1 - e.X)
                    Label_MetrosConstruidos_Value.Top = Label_MetrosConstruidos_Value.Top - (y1 - e.Y)
                Else
                    Return
                End If

            Case Cursors.PanSE
                If Pulsado Then
                    Label_MetrosConstruidos_Value.BringToFront()
                    Label_MetrosConstruidos_Value.Width = x1 + e.X
                    ' Example: Height 30 and a press at e.Y 25 give y1 = 5. A move to e.Y 50 then
                    ' sets Height to 55.
                    Label_MetrosConstruidos_Value.Height = y1 + e.Y
                Else
                    Return
                End If

            Case Else
                Return

        End Select

    End Sub

    ''' <summary>
    ''' Only a release under Hand or PanSE clears the flag.
    ''' </summary>
    Private Sub Label_MetrosConstruidos_Value_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label_MetrosConstruidos_Value.MouseUp

        Select Case Label_MetrosConstruidos_Value.Cursor

            Case Cursors.Hand
                Pulsado = False

            Case Cursors.PanSE
                Pulsado = False

        End Select

    End Sub

    ''' <summary>
    ''' Opens the text tools for the rooms caption under the same panel-visibility guards.
    ''' </summary>
    Private Sub Label_Habitaciones_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label_Habitaciones.Click

        '   '' Si el control ya esta activo, no hacemos nada
        If Group_HerramientasTexto.Visible = True Then Exit Sub

        If Group_HerramientasImagenes.Visible = True Or Group_HerramientasOtras.Visible = True Then
            '' No hacemos nada este control va anexado a una imagen, en futuras versiones podra desvincularse,
            '' Cambiar la imagen
            Exit Sub
        End If

        Group_HerramientasOtras.Visible = False
        Group_HerramientasImagenes.Visible = False

        ' The rooms caption becomes the target of the text tools.
        Control_Texto_Seleccionado = Label_Habitaciones

        Group_HerramientasTexto.Left = 768
        Group_HerramientasTexto.Top = 391
        Group_HerramientasTexto.Visible = True

        RadioButton9.Checked = False
        System.Windows.Forms.Application.DoEvents()
        RadioButton9.Checked = True
        System.Windows.Forms.Application.DoEvents()

    End Sub

    ''' <summary>
    ''' Press handler for the rooms caption. It writes the tag "LH|".
    ''' </summary>
    Private Sub Label_Habitaciones_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label_Habitaciones.MouseDown

        Select Case Label_Habitaciones.Cursor
            Case Cursors.Hand
                Label_Habitaciones.BringToFront()
                ' Every press adds a new entry, so pressing this label three times adds three
                ' "LH|" tags.
                Cadena_Orden_Z = "LH|" & Cadena_Orden_Z
                Label_Habitaciones.BorderStyle = BorderStyles.Simple
                x1 = e.X
                y1 = e.Y
                Pulsado = True

            Case Cursors.PanSE
                Label_Habitaciones.BringToFront()
                Cadena_Orden_Z = "LH|" & Cadena_Orden_Z
                Label_Habitaciones.BorderStyle = BorderStyles.Simple
                ' Example: Width 80 and a press at e.X 78 give x1 = 2.
                x1 = Label_Habitaciones.Width - e.X
                y1 = Label_Habitaciones.Height - e.Y
                Pulsado = True

            Case Else
                Label_Habitaciones.BorderStyle = BorderStyles.NoBorder

        End Select

    End Sub

    ''' <summary>
    ''' Moves or resizes the rooms caption while Pulsado is set.
    ''' </summary>
    Private Sub Label_Habitaciones_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label_Habitaciones.MouseMove

        Select Case Label_Habitaciones.Cursor
            Case Cursors.Hand
                If Pulsado Then
                    Label_Habitaciones.BringToFront()
                    Label_Habitaciones.Left = Label_Habitaciones.Left - (x1 - e.X)
                    Label_Habitaciones.Top = Label_Habitaciones.Top - (y1 - e.Y)
                Else
                    Return
                End If

            Case Cursors.PanSE
                If Pulsado Then
                    Label_Habitaciones.BringToFront()
                    ' With x1 = 2 from the press example, a move to e.X 100 sets Width to 102.
                    Label_Habitaciones.Width = x1 + e.X
                    Label_Habitaciones.Height = y1 + e.Y
                Else
                    Return
                End If

            Case Else
                Return

        End Select

    End Sub

    ''' <summary>
    ''' Clearing Pulsado makes later MouseMove events on any of these labels return without effect.
    ''' </summary>
    Private Sub Label_Habitaciones_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label_Habitaciones.MouseUp

        Select Case Label_Habitaciones.Cursor

            Case Cursors.Hand
                Pulsado = False

            Case Cursors.PanSE
                Pulsado = False

        End Select

    End Sub

    ''' <summary>
    ''' Selects the rooms value label for text editing.
    ''' </summary>
    Private Sub Label_Habitaciones_Value_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label_Habitaciones_Value.Click

        '   '' Si el control ya esta activo, no hacemos nada
        If Group_HerramientasTexto.Visible = True Then Exit Sub

        If Group_HerramientasImagenes.Visible = True Or Group_HerramientasOtras.Visible = True Then
            '' No hacemos nada este control va anexado a una imagen, en futuras versiones podra desvincularse,
            '' Cambiar la imagen
            Exit Sub
        End If

        Group_HerramientasOtras.Visible = False
        Group_HerramientasImagenes.Visible = False

        ' The rooms value label becomes the target of the text panel.
        Control_Texto_Seleccionado = Label_Habitaciones_Value

        Group_HerramientasTexto.Left = 768
        Group_HerramientasTexto.Top = 391
        Group_HerramientasTexto.Visible = True

        RadioButton9.Checked = False
        System.Windows.Forms.Application.DoEvents()
        RadioButton9.Checked = True
        System.Windows.Forms.Application.DoEvents()

    End Sub

    ''' <summary>
    ''' Press handler for the rooms value label, tagged "LHV|".
    ''' </summary>
    Private Sub Label_Habitaciones_Value_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label_Habitaciones_Value.MouseDown

        Select Case Label_Habitaciones_Value.Cursor
            Case Cursors.Hand
                Label_Habitaciones_Value.BringToFront()
                ' The tag is added before the offsets are taken, in both the move and the resize
                ' case.
                Cadena_Orden_Z = "LHV|" & Cadena_Orden_Z
                Label_Habitaciones_Value.BorderStyle = BorderStyles.Simple
                x1 = e.X
                y1 = e.Y
                Pulsado = True

            Case Cursors.PanSE
                Label_Habitaciones_Value.BringToFront()
                Cadena_Orden_Z = "LHV|" & Cadena_Orden_Z
                Label_Habitaciones_Value.BorderStyle = BorderStyles.Simple
                x1 = Label_Habitaciones_Value.Width - e.X
                y1 = Label_Habitaciones_Value.Height - e.Y
                Pulsado = True

            Case Else
                Label_Habitaciones_Value.BorderStyle = BorderStyles.NoBorder

        End Select

    End Sub

    ''' <summary>
    ''' Moves or resizes the rooms value label with the offsets stored on press.
    ''' </summary>
    Private Sub Label_Habitaciones_Value_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label_Habitaciones_Value.MouseMove

        Select Case Label_Habitaciones_Value.Cursor
            Case Cursors.Hand
                If Pulsado Then
                    Label_Habitaciones_Value.BringToFront()
                    Label_Habitaciones_Value.Left = Label_Habitaciones_Value.Left - (x1 - e.X)
                    Label_Habitaciones_Value.Top = Label_Habitaciones_Value.Top - (y1 - e.Y)
                Else
                    Return
                End If

            Case Cursors.PanSE
                If Pulsado Then
                    Label_Habitaciones_Value.BringToFront()
                    ' The new size depends only on the press offset and the current pointer, not
                    ' on the size before the move.
                    Label_Habitaciones_Value.Width = x1 + e.X
                    Label_Habitaciones_Value.Height = y1 + e.Y
                Else
                    Return
                End If

            Case Else
                Return

        End Select

    End Sub

    ''' <summary>
    ''' Resets the shared flag when the release happens under Hand or PanSE.
    ''' </summary>
    Private Sub Label_Habitaciones_Value_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label_Habitaciones_Value.MouseUp

        Select Case Label_Habitaciones_Value.Cursor

            Case Cursors.Hand
                Pulsado = False

            Case Cursors.PanSE
                Pulsado = False

        End Select

    End Sub

    ''' <summary>
    ''' Unlike the earlier Click handlers, this one has no check for the image or other tool panel,
    ''' so clicking this label closes them and opens the text panel.
    ''' </summary>
    Private Sub Label_CuartosdeBaño_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label_CuartosdeBaño.Click

        '   '' Si el control ya esta activo, no hacemos nada
        If Group_HerramientasTexto.Visible = True Then Exit Sub

        ' On this path the two panels may really be visible, so these assignments do hide them.
        Group_HerramientasOtras.Visible = False
        Group_HerramientasImagenes.Visible = False

        ' The bathrooms caption becomes the text tools' target, replacing any label chosen before.
        Control_Texto_Seleccionado = Label_CuartosdeBaño

        Group_HerramientasTexto.Left = 768
        Group_HerramientasTexto.Top = 391
        Group_HerramientasTexto.Visible = True

        ' The same clear-and-set sequence makes sure RadioButton9's change handlers run for this
        ' label too.
        RadioButton9.Checked = False
        System.Windows.Forms.Application.DoEvents()
        RadioButton9.Checked = True
        System.Windows.Forms.Application.DoEvents()

    End Sub

    ''' <summary>
    ''' Press handler for the bathrooms caption. It writes the tag "LCB|".
    ''' </summary>
    Private Sub Label_CuartosdeBaño_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label_CuartosdeBaño.MouseDown

        Select Case Label_CuartosdeBaño.Cursor
            Case Cursors.Hand
                Label_CuartosdeBaño.BringToFront()
                ' "LCB|" differs from "LC|" (Label_Caracteristicas) only by one character before
                ' the bar.
                Cadena_Orden_Z = "LCB|" & Cadena_Orden_Z
                Label_CuartosdeBaño.BorderStyle = BorderStyles.Simple
                x1 = e.X
                y1 = e.Y
                Pulsado = True

            Case Cursors.PanSE
                Label_CuartosdeBaño.BringToFront()
                Cadena_Orden_Z = "LCB|" & Cadena_Orden_Z
                Label_CuartosdeBaño.BorderStyle = BorderStyles.Simple
                ' Example: Height 24 and a press at e.Y 20 give y1 = 4.
                x1 = Label_CuartosdeBaño.Width - e.X
                y1 = Label_CuartosdeBaño.Height - e.Y
                Pulsado = True

            Case Else
                Label_CuartosdeBaño.BorderStyle = BorderStyles.NoBorder

        End Select

    End Sub

    ''' <summary>
    ''' Moves or resizes the bathrooms caption while the shared flag is set.
    ''' </summary>
    Private Sub Label_CuartosdeBaño_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label_CuartosdeBaño.MouseMove

        Select Case Label_CuartosdeBaño.Cursor
            Case Cursors.Hand
                If Pulsado Then
                    Label_CuartosdeBaño.BringToFront()
                    Label_CuartosdeBaño.Left = Label_CuartosdeBaño.Left - (x1 - e.X)
                    Label_CuartosdeBaño.Top = Label_CuartosdeBaño.Top - (y1 - e.Y)
                Else
                    Return
                End If

            Case Cursors.PanSE
                If Pulsado Then
                    Label_CuartosdeBaño.BringToFront()
                    ' With y1 = 4 from the press example, a move to e.Y 30 sets Height to 34.
                    Label_CuartosdeBaño.Width = x1 + e.X
                    Label_CuartosdeBaño.Height = y1 + e.Y
                Else
                    Return
                End If

            Case Else
                Return

        End Select

    End Sub

    ''' <summary>
    ''' Ends the bathrooms caption's gesture under the usual cursor rule.
    ''' </summary>
    Private Sub Label_CuartosdeBaño_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label_CuartosdeBaño.MouseUp

        Select Case Label_CuartosdeBaño.Cursor

            Case Cursors.Hand
                Pulsado = False

            Case Cursors.PanSE
                Pulsado = False

        End Select

    End Sub

    ''' <summary>
    ''' Selects the bathrooms value label. Like its caption, it skips the image and other panel
    ''' check.
    ''' </summary>
    Private Sub Label_CuartosdeBaño_Value_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label_CuartosdeBaño_Value.Click

        '   '' Si el control ya esta activo, no hacemos nada
        If Group_HerramientasTexto.Visible = True Then Exit Sub

        ' Closes any open image or other tool panel before the text panel is shown.
        Group_HerramientasOtras.Visible = False
        Group_HerramientasImagenes.Visible = False

        Control_Texto_Seleccionado = Label_CuartosdeBaño_Value

        Group_HerramientasTexto.Left = 768
        Group_HerramientasTexto.Top = 391
        Group_HerramientasTexto.Visible = True

        ' Toggles RadioButton9 so its change handlers run with the bathrooms value label as the
        ' selected control.
        RadioButton9.Checked = False
        System.Windows.Forms.Application.DoEvents()
        RadioButton9.Checked = True
        System.Windows.Forms.Application.DoEvents()

    End Sub

#End Region

End Class
