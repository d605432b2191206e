' Lets the user arrange an advertising page by clicking, dragging and resizing two picture boxes
' and several DevExpress labels. A click on an element opens the matching tool group at a fixed
' spot and records the element as the selected image or text, but only if no other tool group is
' already open. On mouse down, the element's current Cursor works as the mode: Hand starts a move,
' PanSE starts a resize from the bottom-right corner, and, for pictures only, No hides the
' element. All handlers share the Pulsado flag and the x1/y1 offsets. MouseDown must set them
' before MouseMove reads them, and MouseUp clears the flag. Each move or resize press also
' prepends the element's code to Cadena_Orden_Z.
Partial Public Class Pagina_Publicitaria
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Holds the picture box that last opened the image tool group. Only the image Click handlers
    ''' set it, and only while that group is hidden, so clicking a second picture while the group is
    ''' open leaves the first one selected.
    ''' </summary>
    Dim Control_Imagen_Seleccionada As PictureBox
    ''' <summary>
    ''' Pipe-separated log of element codes, newest first, built by prepending one code on each move
    ''' or resize press. A code is added again each time its element is pressed, and nothing here
    ''' trims the log. The field starts as Nothing, which VB concatenation treats as empty, so
    ''' pressing PF05 and then LNI gives "LNI|PF05|".
    ''' </summary>
    Dim Cadena_Orden_Z As String
#Region "Imagen PictureBox_Foto05"
    ''' <summary>
    ''' Opens the image tool group for this picture only when that group is hidden. If the text or
    ''' other tool group is showing, the click is ignored, so at most one tool group is open through
    ''' these handlers.
    ''' </summary>
    Private Sub Picture_Foto05_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Picture_Foto05.Click
        If Group_HerramientasImagenes.Visible = False Then
            If Group_HerramientasOtras.Visible = True Or Group_HerramientasTexto.Visible = True Then Exit Sub
            Group_HerramientasOtras.Visible = False
            Group_HerramientasTexto.Visible = False
            Control_Imagen_Seleccionada = Picture_Foto05

            ' The tool group always opens at the same fixed spot, and the text tool group uses the
            ' same coordinates, so every tool group appears in one place.
            Group_HerramientasImagenes.Left = 768

            Group_HerramientasImagenes.Top = 391
            Group_HerramientasImagenes.Visible = True

            ' Unchecking and then checking RadioButton2 forces a real change of Checked, so its
            ' CheckedChanged handler runs even if the button was already checked. Setting True
            ' alone would raise no event in that case. DoEvents lets each change be processed
            ' before the next.
            RadioButton2.Checked = False
            Application.DoEvents()
            RadioButton2.Checked = True
            Application.DoEvents()
        End If
    End Sub

    ''' <summary>
    ''' The cursor over the picture picks the action. Hand starts a move, PanSE starts a resize, No
    ''' hides the picture and closes the image tool group, and any other cursor only removes the
    ''' selection border.
    ''' </summary>
    Private Sub Picture_Foto05_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Picture_Foto05.MouseDown
        Select Case Picture_Foto05.Cursor
            Case Cursors.Hand
                Picture_Foto05.BringToFront()
                ' Every press adds PF05 to the front of the order log, even if the code is already
                ' there.
                Cadena_Orden_Z = "PF05|" + Cadena_Orden_Z
                Picture_Foto05.BorderStyle = BorderStyle.FixedSingle
                ' For a move, x1/y1 store the grab point inside the picture, so MouseMove can keep
                ' that point under the pointer.
                x1 = e.X
                y1 = e.Y
                Pulsado = True
            Case Cursors.PanSE
                Picture_Foto05.BringToFront()
                Cadena_Orden_Z = "PF05|" + Cadena_Orden_Z
                Picture_Foto05.BorderStyle = BorderStyle.FixedSingle
                ' For a resize, x1/y1 store the distance from the grab point to the right and
                ' bottom edges. Example: a picture 200 wide pressed at e.X 190 gives x1 = 10.
                x1 = Picture_Foto05.Width - e.X
                y1 = Picture_Foto05.Height - e.Y
                Pulsado = True
            Case Cursors.No
                ' The picture is only hidden, not removed from the form, and Pulsado is not
                ' touched in this case.
                Picture_Foto05.Visible = False
                Group_HerramientasImagenes.Visible = False
            Case Else
                ' Any other cursor sets no drag state; it only clears the border.
                Picture_Foto05.BorderStyle = BorderStyle.None
        End Select
    End Sub

    ''' <summary>
    ''' Acts only while Pulsado is set. Because e.X and e.Y are relative to the picture itself, the
    ''' offsets stored at the press stay valid as the picture moves.
    ''' </summary>
    Private Sub Picture_Foto05_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Picture_Foto05.MouseMove
        Select Case Picture_Foto05.Cursor
            Case Cursors.Hand
                If Pulsado Then
                    Picture_Foto05.BringToFront()
                    ' Shifts the picture by how far the pointer has moved from the grab point.
                    ' Example: grabbed at x1 = 10 with the pointer now at e.X = 25, Left grows by
                    ' 15. On the next event the grab point is under the pointer again.
                    Picture_Foto05.Left = Picture_Foto05.Left - (x1 - e.X)
                    Picture_Foto05.Top = Picture_Foto05.Top - (y1 - e.Y)
                End If
            Case Cursors.PanSE
                If Pulsado Then
                    Picture_Foto05.BringToFront()
                    ' The new size is the pointer position plus the edge distance kept from the
                    ' press. Continuing the example, x1 = 10 and e.X = 250 give Width = 260, so
                    ' the right edge stays 10 pixels past the pointer.
                    Picture_Foto05.Width = x1 + e.X
                    Picture_Foto05.Height = y1 + e.Y
                End If
        End Select
    End Sub

    ''' <summary>
    ''' Ends a move or resize by clearing the shared flag. The flag is cleared only if the cursor is
    ''' still Hand or PanSE at release.
    ''' </summary>
    Private Sub Picture_Foto05_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Picture_Foto05.MouseUp
        Select Case Picture_Foto05.Cursor
            Case Cursors.Hand
                Pulsado = False
            Case Cursors.PanSE
                Pulsado = False
        End Select
    End Sub

#End Region
#Region "Imagen PictureBox_Foto06"
    ''' <summary>
    ''' Follows the same opening rule as Picture_Foto05. Both pictures write to
    ''' Control_Imagen_Seleccionada, so whichever picture is clicked while the image tool group is
    ''' hidden becomes the selection.
    ''' </summary>
    Private Sub Picture_Foto06_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Picture_Foto06.Click
        If Group_HerramientasImagenes.Visible = False Then
            If Group_HerramientasOtras.Visible = True Or Group_HerramientasTexto.Visible = True Then Exit Sub
            Group_HerramientasOtras.Visible = False
            Group_HerramientasTexto.Visible = False
            Control_Imagen_Seleccionada = Picture_Foto06

            Group_HerramientasImagenes.Left = 768

            Group_HerramientasImagenes.Top = 391
            Group_HerramientasImagenes.Visible = True

            ' Toggling RadioButton2 again makes its handler run after Picture_Foto06 has become
            ' the selected image.
            RadioButton2.Checked = False
            Application.DoEvents()
            RadioButton2.Checked = True
            Application.DoEvents()
        End If
    End Sub

    ''' <summary>
    ''' Uses the same press logic as Picture_Foto05 with the code PF06. Because Pulsado, x1 and y1
    ''' are shared, only one element can be dragged at a time.
    ''' </summary>
    Private Sub Picture_Foto06_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Picture_Foto06.MouseDown
        Select Case Picture_Foto06.Cursor
            Case Cursors.Hand
                Picture_Foto06.BringToFront()
                Cadena_Orden_Z = "PF06|" + Cadena_Orden_Z
                Picture_Foto06.BorderStyle = BorderStyle.FixedSingle
                x1 = e.X
                y1 = e.Y
                Pulsado = True
            Case Cursors.PanSE
                Picture_Foto06.BringToFront()
                Cadena_Orden_Z = "PF06|" + Cadena_Orden_Z
                Picture_Foto06.BorderStyle = BorderStyle.FixedSingle
                ' Example: a picture 120 high pressed at e.Y = 100 stores y1 = 20.
                x1 = Picture_Foto06.Width - e.X
                y1 = Picture_Foto06.Height - e.Y
                Pulsado = True
            Case Cursors.No
                ' The image tool group closes whether or not it was opened for this picture.
                Picture_Foto06.Visible = False
                Group_HerramientasImagenes.Visible = False
            Case Else
                Picture_Foto06.BorderStyle = BorderStyle.None
        End Select
    End Sub

    ''' <summary>
    ''' Moves or resizes this picture with the same offset arithmetic as Picture_Foto05 and brings
    ''' it to the front on every step.
    ''' </summary>
    Private Sub Picture_Foto06_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Picture_Foto06.MouseMove
        Select Case Picture_Foto06.Cursor
            Case Cursors.Hand
                If Pulsado Then
                    Picture_Foto06.BringToFront()
                    Picture_Foto06.Left = Picture_Foto06.Left - (x1 - e.X)
                    Picture_Foto06.Top = Picture_Foto06.Top - (y1 - e.Y)
                End If
            Case Cursors.PanSE
                If Pulsado Then
                    Picture_Foto06.BringToFront()
                    ' Continuing the example, y1 = 20 and e.Y = 140 give Height = 160.
                    Picture_Foto06.Width = x1 + e.X
                    Picture_Foto06.Height = y1 + e.Y
                End If
        End Select
    End Sub

    ''' <summary>
    ''' Releasing in move or resize mode clears Pulsado.
    ''' </summary>
    Private Sub Picture_Foto06_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Picture_Foto06.MouseUp
        Select Case Picture_Foto06.Cursor
            Case Cursors.Hand
                Pulsado = False
            Case Cursors.PanSE
                Pulsado = False
        End Select
    End Sub

#End Region
#Region "Label_TipoInmuebleImporte"
    ''' <summary>
    ''' Text elements open Group_HerramientasTexto under the mirror of the image rule. The click is
    ''' ignored while the image or other tool group is showing, and a label cannot be reselected
    ''' while the text group is already open.
    ''' </summary>
    Private Sub Label_TipoInmuebleImporte_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label_TipoInmuebleImporte.Click
        If Group_HerramientasTexto.Visible = False Then
            If Group_HerramientasImagenes.Visible = True Or Group_HerramientasOtras.Visible = True Then Exit Sub
            Group_HerramientasOtras.Visible = False
            Group_HerramientasImagenes.Visible = False
            ' Control_Texto_Seleccionado is the text counterpart of the selected image and is
            ' shared by every label handler here.
            Control_Texto_Seleccionado = Label_TipoInmuebleImporte

            Group_HerramientasTexto.Left = 768

            Group_HerramientasTexto.Top = 391
            Group_HerramientasTexto.Visible = True
            ' RadioButton9 is toggled instead of RadioButton2, so the text tool group's
            ' CheckedChanged handler runs for the newly selected label.
            RadioButton9.Checked = False
            Application.DoEvents()
            RadioButton9.Checked = True
            Application.DoEvents()
        End If
    End Sub

    ''' <summary>
    ''' Labels are DevExpress controls, so the selection border uses BorderStyles.Simple and
    ''' NoBorder instead of the WinForms BorderStyle. Unlike the pictures, there is no No-cursor
    ''' case, so a label cannot be hidden here.
    ''' </summary>
    Private Sub Label_TipoInmuebleImporte_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label_TipoInmuebleImporte.MouseDown
        Select Case Label_TipoInmuebleImporte.Cursor
            Case Cursors.Hand
                Label_TipoInmuebleImporte.BringToFront()
                ' LTII is this label's code in the order log.
                Cadena_Orden_Z = "LTII|" + Cadena_Orden_Z
                Label_TipoInmuebleImporte.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
                x1 = e.X
                y1 = e.Y
                Pulsado = True
            Case Cursors.PanSE
                Label_TipoInmuebleImporte.BringToFront()
                Cadena_Orden_Z = "LTII|" + Cadena_Orden_Z
                Label_TipoInmuebleImporte.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
                ' Example: a label 300 wide pressed at e.X = 290 gives x1 = 10, so a later e.X of
                ' 340 makes Width 350.
                x1 = Label_TipoInmuebleImporte.Width - e.X
                y1 = Label_TipoInmuebleImporte.Height - e.Y
                Pulsado = True
            Case Else
                Label_TipoInmuebleImporte.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        End Select
    End Sub

    Private Sub Label_TipoInmuebleImporte_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label_TipoInmuebleImporte.MouseMove
        Select Case Label_TipoInmuebleImporte.Cursor
            Case Cursors.Hand
                If Pulsado Then
                    Label_TipoInmuebleImporte.BringToFront()
                    ' Example: grabbed at y1 = 8 with the pointer now at e.Y = 3, Top drops by 5
                    ' and the label moves up.
                    Label_TipoInmuebleImporte.Left = Label_TipoInmuebleImporte.Left - (x1 - e.X)
                    Label_TipoInmuebleImporte.Top = Label_TipoInmuebleImporte.Top - (y1 - e.Y)
                End If
            Case Cursors.PanSE
                If Pulsado Then
                    Label_TipoInmuebleImporte.BringToFront()
                    Label_TipoInmuebleImporte.Width = x1 + e.X
                    Label_TipoInmuebleImporte.Height = y1 + e.Y
                End If
            ' With any other cursor, moving the mouse changes nothing.
            Case Else
        End Select
    End Sub

    ''' <summary>
    ''' Clears the shared flag when released in move or resize mode.
    ''' </summary>
    Private Sub Label_TipoInmuebleImporte_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label_TipoInmuebleImporte.MouseUp
        Select Case Label_TipoInmuebleImporte.Cursor
            Case Cursors.Hand
                Pulsado = False
            Case Cursors.PanSE
                Pulsado = False

        End Select
    End Sub

#End Region
#Region "Label_NombreInmobiliaria"
    ''' <summary>
    ''' Selects this label for the text tool group under the same rule as the other labels.
    ''' </summary>
    Private Sub Label_NombreInmobiliaria_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label_NombreInmobiliaria.Click
        If Group_HerramientasTexto.Visible = False Then
            If Group_HerramientasImagenes.Visible = True Or Group_HerramientasOtras.Visible = True Then Exit Sub
            Group_HerramientasOtras.Visible = False
            Group_HerramientasImagenes.Visible = False
            Control_Texto_Seleccionado = Label_NombreInmobiliaria

            Group_HerramientasTexto.Left = 768

            Group_HerramientasTexto.Top = 391
            Group_HerramientasTexto.Visible = True

            ' The toggle runs the RadioButton9 handler with this label as the selection.
            RadioButton9.Checked = False
            Application.DoEvents()
            RadioButton9.Checked = True
            Application.DoEvents()
        End If
    End Sub

    ''' <summary>
    ''' LNI is pushed onto the order log on every move or resize press.
    ''' </summary>
    Private Sub Label_NombreInmobiliaria_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label_NombreInmobiliaria.MouseDown
        Select Case Label_NombreInmobiliaria.Cursor
            Case Cursors.Hand
                Label_NombreInmobiliaria.BringToFront()
                Cadena_Orden_Z = "LNI|" + Cadena_Orden_Z
                Label_NombreInmobiliaria.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
                x1 = e.X
                y1 = e.Y
                Pulsado = True
            Case Cursors.PanSE
                Label_NombreInmobiliaria.BringToFront()
                Cadena_Orden_Z = "LNI|" + Cadena_Orden_Z
                Label_NombreInmobiliaria.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
                ' The edge distances are measured from the label's current size, so repeated
                ' resizes build on the last result.
                x1 = Label_NombreInmobiliaria.Width - e.X
                y1 = Label_NombreInmobiliaria.Height - e.Y
                Pulsado = True
            Case Else
                Label_NombreInmobiliaria.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        End Select
    End Sub

    Private Sub Label_NombreInmobiliaria_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label_NombreInmobiliaria.MouseMove
        Select Case Label_NombreInmobiliaria.Cursor
            Case Cursors.Hand
                If Pulsado Then
                    Label_NombreInmobiliaria.BringToFront()
                    ' Left and Top are updated together, so a diagonal drag moves the label in
                    ' both directions within one event.
                    Label_NombreInmobiliaria.Left = Label_NombreInmobiliaria.Left - (x1 - e.X)
                    Label_NombreInmobiliaria.Top = Label_NombreInmobiliaria.Top - (y1 - e.Y)
                End If
            Case Cursors.PanSE
                If Pulsado Then
                    Label_NombreInmobiliaria.BringToFront()
                    ' Height follows the pointer the same way. Example: y1 = 6 and e.Y = 44 give
                    ' Height = 50.
                    Label_NombreInmobiliaria.Width = x1 + e.X
                    Label_NombreInmobiliaria.Height = y1 + e.Y
                End If
            Case Else
        End Select
    End Sub

    ''' <summary>
    ''' The flag is cleared only in the two drag modes.
    ''' </summary>
    Private Sub Label_NombreInmobiliaria_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label_NombreInmobiliaria.MouseUp
        Select Case Label_NombreInmobiliaria.Cursor
            Case Cursors.Hand
                Pulsado = False
            Case Cursors.PanSE
                Pulsado = False

        End Select
    End Sub

#End Region
#Region "Label_DireccionInmobiliaria"
    ''' <summary>
    ''' Selects this label through the same text tool group path.
    ''' </summary>
    Private Sub Label_DireccionInmobiliaria_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label_DireccionInmobiliaria.Click
        If Group_HerramientasTexto.Visible = False Then
            If Group_HerramientasImagenes.Visible = True Or Group_HerramientasOtras.Visible = True Then Exit Sub
            Group_HerramientasOtras.Visible = False
            Group_HerramientasImagenes.Visible = False
            Control_Texto_Seleccionado = Label_DireccionInmobiliaria

            Group_HerramientasTexto.Left = 768

            Group_HerramientasTexto.Top = 391
            Group_HerramientasTexto.Visible = True

            RadioButton9.Checked = False
            Application.DoEvents()
            RadioButton9.Checked = True
            Application.DoEvents()
        End If
    End Sub

    Private Sub Label_DireccionInmobiliaria_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label_DireccionInmobiliaria.MouseDown
        Select Case Label_DireccionInmobiliaria.Cursor
            Case Cursors.Hand
                Label_DireccionInmobiliaria.BringToFront()
                ' LDI is this label's code in the order log.
                Cadena_Orden_Z = "LDI|" + Cadena_Orden_Z
                Label_DireccionInmobiliaria.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
                x1 = e.X
                y1 = e.Y
                Pulsado = True
            Case Cursors.PanSE
                Label_DireccionInmobiliaria.BringToFront()
                Cadena_Orden_Z = "LDI|" + Cadena_Orden_Z
                Label_DireccionInmobiliaria.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
                ' Example: a label 40 high pressed at e.Y = 35 gives y1 = 5.
                x1 = Label_DireccionInmobiliaria.Width - e.X
                y1 = Label_DireccionInmobiliaria.Height - e.Y
                Pulsado = True
            Case Else
                Label_DireccionInmobiliaria.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        End Select
    End Sub

    ''' <summary>
    ''' Dragging works only between a press in Hand or PanSE mode and the release that clears
    ''' Pulsado.
    ''' </summary>
    Private Sub Label_DireccionInmobiliaria_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label_DireccionInmobiliaria.MouseMove
        Select Case Label_DireccionInmobiliaria.Cursor
            Case Cursors.Hand
                If Pulsado Then
                    Label_DireccionInmobiliaria.BringToFront()
                    Label_DireccionInmobiliaria.Left = Label_DireccionInmobiliaria.Left - (x1 - e.X)
                    Label_DireccionInmobiliaria.Top = Label_DireccionInmobiliaria.Top - (y1 - e.Y)
                End If
            Case Cursors.PanSE
                If Pulsado Then
                    Label_DireccionInmobiliaria.BringToFront()
                    ' Continuing the example, y1 = 5 and e.Y = 60 give Height = 65.
                    Label_DireccionInmobiliaria.Width = x1 + e.X
                    Label_DireccionInmobiliaria.Height = y1 + e.Y
                End If
            Case Else
        End Select
    End Sub

    Private Sub Label_DireccionInmobiliaria_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label_DireccionInmobiliaria.MouseUp
        Select Case Label_DireccionInmobiliaria.Cursor
            Case Cursors.Hand
                Pulsado = False
            Case Cursors.PanSE
                Pulsado = False
            ' Releasing with any other cursor leaves Pulsado unchanged.
            Case Else
        End Select
    End Sub

#End Region
#Region "Label_TelefonoEmail"
    ''' <summary>
    ''' Selects this label for the text tool group if no tool group is open.
    ''' </summary>
    Private Sub Label_TelefonoEmail_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label_TelefonoEmail.Click
        If Group_HerramientasTexto.Visible = False Then
            If Group_HerramientasImagenes.Visible = True Or Group_HerramientasOtras.Visible = True Then Exit Sub
            Group_HerramientasOtras.Visible = False
            Group_HerramientasImagenes.Visible = False
            Control_Texto_Seleccionado = Label_TelefonoEmail

            Group_HerramientasTexto.Left = 768

            Group_HerramientasTexto.Top = 391
            Group_HerramientasTexto.Visible = True

            RadioButton9.Checked = False
            Application.DoEvents()
            RadioButton9.Checked = True
            Application.DoEvents()
        End If
    End Sub

    Private Sub Label_TelefonoEmail_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label_TelefonoEmail.MouseDown
        Select Case Label_TelefonoEmail.Cursor
            Case Cursors.Hand
                Label_TelefonoEmail.BringToFront()
                ' LTE is this label's code in the order log.
                Cadena_Orden_Z = "LTE|" + Cadena_Orden_Z
                Label_TelefonoEmail.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
                x1 = e.X
                y1 = e.Y
                Pulsado = True
            Case Cursors.PanSE
                Label_TelefonoEmail.BringToFront()
                Cadena_Orden_Z = "LTE|" + Cadena_Orden_Z
                Label_TelefonoEmail.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
                ' The stored distances let the bottom-right corner follow the pointer exactly
                ' during the resize.
                x1 = Label_TelefonoEmail.Width - e.X
                y1 = Label_TelefonoEmail.Height - e.Y
                Pulsado = True
            Case Else
                Label_TelefonoEmail.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        End Select
    End Sub

    Private Sub Label_TelefonoEmail_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label_TelefonoEmail.MouseMove
        Select Case Label_TelefonoEmail.Cursor
            Case Cursors.Hand
                If Pulsado Then
                    Label_TelefonoEmail.BringToFront()
                    ' Example: grabbed at x1 = 30 with the pointer now at e.X = 12, Left drops by
                    ' 18 and the label moves left.
                    Label_TelefonoEmail.Left = Label_TelefonoEmail.Left - (x1 - e.X)
                    Label_TelefonoEmail.Top = Label_TelefonoEmail.Top - (y1 - e.Y)
                End If
            Case Cursors.PanSE
                If Pulsado Then
                    Label_TelefonoEmail.BringToFront()
                    Label_TelefonoEmail.Width = x1 + e.X
                    Label_TelefonoEmail.Height = y1 + e.Y
                End If
            Case Else
        End Select
    End Sub

    ''' <summary>
    ''' Clears Pulsado on release in move or resize mode.
    ''' </summary>
    Private Sub Label_TelefonoEmail_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label_TelefonoEmail.MouseUp
        Select Case Label_TelefonoEmail.Cursor
            Case Cursors.Hand
                Pulsado = False
            Case Cursors.PanSE
                Pulsado = False
        End Select
    End Sub

#End Region
#Region "Label_CodigoPoblacion"
    ''' <summary>
    ''' Selects this label under the shared text rule. If the text group is already visible, the
    ''' click does nothing.
    ''' </summary>
    Private Sub Label_CodigoPoblacion_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label_CodigoPoblacion.Click

        If Group_HerramientasTexto.Visible = False Then

            If Group_HerramientasImagenes.Visible = True Or Group_HerramientasOtras.Visible = True Then Exit Sub
            Group_HerramientasOtras.Visible = False
            Group_HerramientasImagenes.Visible = False
            Control_Texto_Seleccionado = Label_CodigoPoblacion

            Group_HerramientasTexto.Left = 768

            Group_HerramientasTexto.Top = 391
            Group_HerramientasTexto.Visible = True

            RadioButton9.Checked = False
            Application.DoEvents()
            RadioButton9.Checked = True
            Application.DoEvents()
        End If
    End Sub

    Private Sub Label_CodigoPoblacion_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label_CodigoPoblacion.MouseDown
        Select Case Label_CodigoPoblacion.Cursor
            Case Cursors.Hand
                Label_CodigoPoblacion.BringToFront()
                ' LCP is this label's code in the order log.
                Cadena_Orden_Z = "LCP|" + Cadena_Orden_Z
                Label_CodigoPoblacion.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
                x1 = e.X
                y1 = e.Y
                Pulsado = True
            Case Cursors.PanSE
                Label_CodigoPoblacion.BringToFront()
                Cadena_Orden_Z = "LCP|" + Cadena_Orden_Z
                Label_CodigoPoblacion.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
                ' Example: a label 150 wide pressed at e.X = 148 gives x1 = 2, so the corner stays
                ' 2 pixels past the pointer.
                x1 = Label_CodigoPoblacion.Width - e.X
                y1 = Label_CodigoPoblacion.Height - e.Y
                Pulsado = True
            Case Else
                Label_CodigoPoblacion.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        End Select
    End Sub

    Private Sub Label_CodigoPoblacion_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label_CodigoPoblacion.MouseMove
        Select Case Label_CodigoPoblacion.Cursor
            Case Cursors.Hand
                If Pulsado Then
                    Label_CodigoPoblacion.BringToFront()
                    ' Moves the label by the pointer's movement relative to the grab point.
                    Label_CodigoPoblacion.Left = Label_CodigoPoblacion.Left - (x1 - e.X)
                    Label_CodigoPoblacion.Top = Label_CodigoPoblacion.Top - (y1 - e.Y)
                End If
            Case Cursors.PanSE
                If Pulsado Then
                    Label_CodigoPoblacion.BringToFront()
                    Label_CodigoPoblacion.Width = x1 + e.X
                    Label_CodigoPoblacion.Height = y1 + e.Y
                End If
            Case Else
        End Select
    End Sub

    ''' <summary>
    ''' Clears the shared flag when released in move or resize mode.
    ''' </summary>
    Private Sub Label_CodigoPoblacion_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label_CodigoPoblacion.MouseUp
        Select Case Label_CodigoPoblacion.Cursor
            Case Cursors.Hand
                Pulsado = False
            Case Cursors.PanSE
                Pulsado = False
        End Select
    End Sub

#End Region
#Region "Label_ReferenciaInmobiliaria"
    ''' <summary>
    ''' Selects this label for the text tool group under the same exclusivity rule.
    ''' </summary>
    Private Sub Label_ReferenciaInmobiliaria_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label_ReferenciaInmobiliaria.Click
        If Group_HerramientasTexto.Visible = False Then
            If Group_HerramientasImagenes.Visible = True Or Group_HerramientasOtras.Visible = True Then Exit Sub
            Group_HerramientasOtras.Visible = False
            Group_HerramientasImagenes.Visible = False
            Control_Texto_Seleccionado = Label_ReferenciaInmobiliaria

            Group_HerramientasTexto.Left = 768

            Group_HerramientasTexto.Top = 391
            Group_HerramientasTexto.Visible = True

            RadioButton9.Checked = False
            Application.DoEvents()
            RadioButton9.Checked = True
            Application.DoEvents()
        End If
    End Sub

    Private Sub Label_ReferenciaInmobiliaria_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label_ReferenciaInmobiliaria.MouseDown
        Select Case Label_ReferenciaInmobiliaria.Cursor
            Case Cursors.Hand
                Label_ReferenciaInmobiliaria.BringToFront()
                ' LRI is this label's code in the order log.
                Cadena_Orden_Z = "LRI|" + Cadena_Orden_Z
                Label_ReferenciaInmobiliaria.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
                x1 = e.X
                y1 = e.Y
                Pulsado = True
            Case Cursors.PanSE
                Label_ReferenciaInmobiliaria.BringToFront()
                Cadena_Orden_Z = "LRI|" + Cadena_Orden_Z
                Label_ReferenciaInmobiliaria.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
                ' The edge distances are taken before any size change, so MouseMove only adds the
                ' pointer position.
                x1 = Label_ReferenciaInmobiliaria.Width - e.X
                y1 = Label_ReferenciaInmobiliaria.Height - e.Y
                Pulsado = True
            Case Else
                Label_ReferenciaInmobiliaria.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        End Select
    End Sub

    Private Sub Label_ReferenciaInmobiliaria_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label_ReferenciaInmobiliaria.MouseMove
        Select Case Label_ReferenciaInmobiliaria.Cursor
            Case Cursors.Hand
                If Pulsado Then
                    Label_ReferenciaInmobiliaria.BringToFront()
                    ' The label's own coordinates give its position, so the offset stays valid
                    ' after each shift.
                    Label_ReferenciaInmobiliaria.Left = Label_ReferenciaInmobiliaria.Left - (x1 - e.X)
                    Label_ReferenciaInmobiliaria.Top = Label_ReferenciaInmobiliaria.Top - (y1 - e.Y)
                End If
            Case Cursors.PanSE
                If Pulsado Then
                    Label_ReferenciaInmobiliaria.BringToFront()
                    Label_ReferenciaInmobiliaria.Width = x1 + e.X
                    Label_ReferenciaInmobiliaria.Height = y1 + e.Y
                End If
            Case Else
        End Select
    End Sub

    ''' <summary>
    ''' Releasing in move or resize mode clears Pulsado.
    ''' </summary>
    Private Sub Label_ReferenciaInmobiliaria_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label_ReferenciaInmobiliaria.MouseUp
        Select Case Label_ReferenciaInmobiliaria.Cursor
            Case Cursors.Hand
                Pulsado = False
            Case Cursors.PanSE
                Pulsado = False
        End Select
    End Sub

#End Region
#Region "Label_Caracteristicas"
    ''' <summary>
    ''' Only the selection click is handled for this label in this file. It opens the text tool
    ''' group and toggles RadioButton9 like the other labels.
    ''' </summary>
    Private Sub Label_Caracteristicas_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label_Caracteristicas.Click
        If Group_HerramientasTexto.Visible = False Then
            If Group_HerramientasImagenes.Visible = True Or Group_HerramientasOtras.Visible = True Then Exit Sub
            Group_HerramientasOtras.Visible = False
            Group_HerramientasImagenes.Visible = False
            Control_Texto_Seleccionado = Label_Caracteristicas
            Group_HerramientasTexto.Left = 768
            Group_HerramientasTexto.Top = 391
            Group_HerramientasTexto.Visible = True
            RadioButton9.Checked = False
            Application.DoEvents()
            RadioButton9.Checked = True
            Application.DoEvents()
        End If
    End Sub

#End Region

End Class
