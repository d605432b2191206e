' Lets the user rearrange the form's labels and the PictureBox_EscalaEnergetica image with the
' mouse, and opens a tool panel for the element that was clicked. Each element uses the same
' three-step gesture. MouseDown reads the control's current cursor (Hand to move, PanSE to
' resize), stores an offset in the shared x1/y1 and sets the shared Pulsado flag. MouseMove
' applies the offset only while Pulsado is set, and MouseUp clears it. Every press also prepends
' the element's tag to Cadena_Orden_Z, so the string lists elements from the most recently raised
' to the oldest, while Click handlers set the selected control and re-trigger radio buttons so the
' tool panel works on it.
Imports System.Data.OleDb
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports System.Drawing.Drawing2D
Imports datanavigator_Inmobiliario
Imports System.Web
Imports System.Drawing.Printing
Imports System.Data.SqlClient
Imports DevExpress.XtraBars
Imports System.Windows.Forms.DataVisualization
Imports System.Windows.Forms.DataVisualization.Charting
Imports PdfSharp.Drawing
Imports PdfSharp.Pdf

Partial Public Class Pagina_Publicitaria
    Inherits System.Windows.Forms.Form

#Region " Label_CuartosdeBaño_Value "

    ''' <summary>
    ''' Which branch runs depends only on the label's cursor at the moment of the press. Any cursor
    ''' other than Hand or PanSE falls to Case Else, which hides the border and leaves Pulsado
    ''' unset, so the following MouseMove events change nothing.
    ''' </summary>
    Private Sub Label_CuartosdeBaño_Value_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label_CuartosdeBaño_Value.MouseDown
        Select Case Label_CuartosdeBaño_Value.Cursor
            Case Cursors.Hand
                Label_CuartosdeBaño_Value.BringToFront()
                ' The tag is prepended, not appended, so the head of Cadena_Orden_Z is always the
                ' element just brought to front; pressing the same label twice puts its tag in the
                ' string twice.
                Cadena_Orden_Z = "LCBV|" & Cadena_Orden_Z
                Label_CuartosdeBaño_Value.BorderStyle = BorderStyles.Simple
                ' For a move, x1/y1 hold the grab point inside the label, and MouseMove keeps that
                ' point under the pointer.
                x1 = e.X
                y1 = e.Y
                Pulsado = True
            Case Cursors.PanSE
                Label_CuartosdeBaño_Value.BringToFront()
                Cadena_Orden_Z = "LCBV|" & Cadena_Orden_Z
                Label_CuartosdeBaño_Value.BorderStyle = BorderStyles.Simple
                ' For a resize, x1/y1 hold the gap between the pointer and the right and bottom
                ' edges. Example: Width 120 pressed at e.X 115 gives x1 = 5.
                x1 = Label_CuartosdeBaño_Value.Width - e.X
                y1 = Label_CuartosdeBaño_Value.Height - e.Y
                Pulsado = True
            Case Else
                Label_CuartosdeBaño_Value.BorderStyle = BorderStyles.NoBorder
        End Select
    End Sub

    ''' <summary>
    ''' e.X/e.Y are relative to the label, which shifts on every step, so after each move the
    ''' pointer sits at the grab point again. Example: grabbed at x1 = 10, the next event at e.X =
    ''' 16 adds 6 to Left, and the pointer is once more 10 pixels inside.
    ''' </summary>
    Private Sub Label_CuartosdeBaño_Value_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label_CuartosdeBaño_Value.MouseMove
        Select Case Label_CuartosdeBaño_Value.Cursor
            Case Cursors.Hand
                If Pulsado Then
                    Label_CuartosdeBaño_Value.BringToFront()
                    Label_CuartosdeBaño_Value.Left -= x1 - e.X
                    Label_CuartosdeBaño_Value.Top -= y1 - e.Y
                End If
            Case Cursors.PanSE
                If Pulsado Then
                    Label_CuartosdeBaño_Value.BringToFront()
                    ' Gap plus pointer keeps the edge at a fixed distance from the pointer: with
                    ' x1 = 5, e.X = 140 gives Width 145. No minimum size is checked here.
                    Label_CuartosdeBaño_Value.Width = x1 + e.X
                    Label_CuartosdeBaño_Value.Height = y1 + e.Y
                End If
        End Select
    End Sub

    ''' <summary>
    ''' Only the flag is cleared. The Simple border from MouseDown stays, and x1/y1 keep their
    ''' values until the next press overwrites them.
    ''' </summary>
    Private Sub Label_CuartosdeBaño_Value_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label_CuartosdeBaño_Value.MouseUp
        Select Case Label_CuartosdeBaño_Value.Cursor
            Case Cursors.Hand
                Pulsado = False
            Case Cursors.PanSE
                Pulsado = False
        End Select
    End Sub

#End Region

#Region " Label_CuartosdeAseo "

    ''' <summary>
    ''' While the text tool panel is open, this click does nothing, so Control_Texto_Seleccionado
    ''' cannot change to another label until the panel is hidden. Otherwise the image and other
    ''' panels are hidden so only the text tools show.
    ''' </summary>
    Private Sub Label_CuartosdeAseo_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label_CuartosdeAseo.Click
        If Group_HerramientasTexto.Visible Then Exit Sub
        Group_HerramientasOtras.Visible = False
        Group_HerramientasImagenes.Visible = False

        Control_Texto_Seleccionado = Label_CuartosdeAseo
        ' The panel always opens at the fixed point (768, 391), wherever the label is.
        Group_HerramientasTexto.Left = 768
        Group_HerramientasTexto.Top = 391
        Group_HerramientasTexto.Visible = True
        ' Unchecking and then checking RadioButton9 raises CheckedChanged even if it was already
        ' checked, so its handler runs again for the new Control_Texto_Seleccionado. DoEvents
        ' pumps pending window messages between the two changes.
        RadioButton9.Checked = False
        Application.DoEvents()
        RadioButton9.Checked = True
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Same gesture as the other labels, with tag "LCA". Cursors other than Hand or PanSE hide the
    ''' border and start nothing.
    ''' </summary>
    Private Sub Label_CuartosdeAseo_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label_CuartosdeAseo.MouseDown
        Select Case Label_CuartosdeAseo.Cursor
            Case Cursors.Hand
                Label_CuartosdeAseo.BringToFront()
                Cadena_Orden_Z = "LCA|" & Cadena_Orden_Z
                Label_CuartosdeAseo.BorderStyle = BorderStyles.Simple
                x1 = e.X
                y1 = e.Y
                Pulsado = True
            Case Cursors.PanSE
                Label_CuartosdeAseo.BringToFront()
                Cadena_Orden_Z = "LCA|" & Cadena_Orden_Z
                Label_CuartosdeAseo.BorderStyle = BorderStyles.Simple
                ' Resize offset: the distance from the pointer to the right and bottom edges at
                ' the moment of the press.
                x1 = Label_CuartosdeAseo.Width - e.X
                y1 = Label_CuartosdeAseo.Height - e.Y
                Pulsado = True
            Case Else
                Label_CuartosdeAseo.BorderStyle = BorderStyles.NoBorder
        End Select
    End Sub

    ''' <summary>
    ''' Moves by the difference between the stored grab point and the current pointer, or resizes
    ''' from the stored edge gap, only while Pulsado is set.
    ''' </summary>
    Private Sub Label_CuartosdeAseo_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label_CuartosdeAseo.MouseMove
        Select Case Label_CuartosdeAseo.Cursor
            Case Cursors.Hand
                If Pulsado Then
                    Label_CuartosdeAseo.BringToFront()
                    Label_CuartosdeAseo.Left -= x1 - e.X
                    Label_CuartosdeAseo.Top -= y1 - e.Y
                End If
            Case Cursors.PanSE
                If Pulsado Then
                    Label_CuartosdeAseo.BringToFront()
                    Label_CuartosdeAseo.Width = x1 + e.X
                    Label_CuartosdeAseo.Height = y1 + e.Y
                End If
        End Select
    End Sub

    ''' <summary>
    ''' Ends the drag by clearing Pulsado, but only when the cursor is still Hand or PanSE.
    ''' </summary>
    Private Sub Label_CuartosdeAseo_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label_CuartosdeAseo.MouseUp
        Select Case Label_CuartosdeAseo.Cursor
            Case Cursors.Hand
                Pulsado = False
            Case Cursors.PanSE
                Pulsado = False
        End Select
    End Sub

#End Region

#Region " Label_CuartosdeAseo_Value "

    ''' <summary>
    ''' Same selection logic as Label_CuartosdeAseo: ignored while the text panel is open, otherwise
    ''' this label becomes Control_Texto_Seleccionado and RadioButton9 is toggled so its handler
    ''' runs for it.
    ''' </summary>
    Private Sub Label_CuartosdeAseo_Value_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label_CuartosdeAseo_Value.Click
        If Group_HerramientasTexto.Visible Then Exit Sub
        Group_HerramientasOtras.Visible = False
        Group_HerramientasImagenes.Visible = False

        Control_Texto_Seleccionado = Label_CuartosdeAseo_Value
        Group_HerramientasTexto.Left = 768
        Group_HerramientasTexto.Top = 391
        Group_HerramientasTexto.Visible = True
        RadioButton9.Checked = False
        Application.DoEvents()
        RadioButton9.Checked = True
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Tag "LCAV" is prepended to Cadena_Orden_Z on every accepted press, whether the press starts
    ''' a move or a resize.
    ''' </summary>
    Private Sub Label_CuartosdeAseo_Value_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label_CuartosdeAseo_Value.MouseDown
        Select Case Label_CuartosdeAseo_Value.Cursor
            Case Cursors.Hand
                Label_CuartosdeAseo_Value.BringToFront()
                Cadena_Orden_Z = "LCAV|" & Cadena_Orden_Z
                Label_CuartosdeAseo_Value.BorderStyle = BorderStyles.Simple
                x1 = e.X
                y1 = e.Y
                Pulsado = True
            Case Cursors.PanSE
                Label_CuartosdeAseo_Value.BringToFront()
                Cadena_Orden_Z = "LCAV|" & Cadena_Orden_Z
                Label_CuartosdeAseo_Value.BorderStyle = BorderStyles.Simple
                ' Example: Height 30 pressed at e.Y 28 gives y1 = 2, so releasing at e.Y 50 leaves
                ' Height 52.
                x1 = Label_CuartosdeAseo_Value.Width - e.X
                y1 = Label_CuartosdeAseo_Value.Height - e.Y
                Pulsado = True
            Case Else
                Label_CuartosdeAseo_Value.BorderStyle = BorderStyles.NoBorder
        End Select
    End Sub

    ''' <summary>
    ''' Because x1/y1 and Pulsado are shared by all elements, only the control that received the
    ''' MouseDown should be moving, since mouse capture sends the moves to it.
    ''' </summary>
    Private Sub Label_CuartosdeAseo_Value_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label_CuartosdeAseo_Value.MouseMove
        Select Case Label_CuartosdeAseo_Value.Cursor
            Case Cursors.Hand
                If Pulsado Then
                    Label_CuartosdeAseo_Value.BringToFront()
                    Label_CuartosdeAseo_Value.Left -= x1 - e.X
                    Label_CuartosdeAseo_Value.Top -= y1 - e.Y
                End If
            Case Cursors.PanSE
                If Pulsado Then
                    Label_CuartosdeAseo_Value.BringToFront()
                    Label_CuartosdeAseo_Value.Width = x1 + e.X
                    Label_CuartosdeAseo_Value.Height = y1 + e.Y
                End If
        End Select
    End Sub

    ''' <summary>
    ''' Clears the shared flag so later mouse moves over any element are ignored until the next
    ''' press.
    ''' </summary>
    Private Sub Label_CuartosdeAseo_Value_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label_CuartosdeAseo_Value.MouseUp
        Select Case Label_CuartosdeAseo_Value.Cursor
            Case Cursors.Hand
                Pulsado = False
            Case Cursors.PanSE
                Pulsado = False
        End Select
    End Sub

#End Region

#Region " Label_Calificacion "

    ''' <summary>
    ''' Opens the text tools for Label_Calificacion, one of the labels that also moves along with
    ''' PictureBox_EscalaEnergetica.
    ''' </summary>
    Private Sub Label_Calificacion_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label_Calificacion.Click
        If Group_HerramientasTexto.Visible Then Exit Sub
        Group_HerramientasOtras.Visible = False
        Group_HerramientasImagenes.Visible = False

        Control_Texto_Seleccionado = Label_Calificacion
        Group_HerramientasTexto.Left = 768
        Group_HerramientasTexto.Top = 391
        Group_HerramientasTexto.Visible = True
        RadioButton9.Checked = False
        Application.DoEvents()
        RadioButton9.Checked = True
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Tag "LCa" is the same tag that PictureBox_EscalaEnergetica_MouseUp prepends for this label.
    ''' </summary>
    Private Sub Label_Calificacion_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label_Calificacion.MouseDown
        Select Case Label_Calificacion.Cursor
            Case Cursors.Hand
                Label_Calificacion.BringToFront()
                Cadena_Orden_Z = "LCa|" & Cadena_Orden_Z
                Label_Calificacion.BorderStyle = BorderStyles.Simple
                x1 = e.X
                y1 = e.Y
                Pulsado = True
            Case Cursors.PanSE
                Label_Calificacion.BringToFront()
                Cadena_Orden_Z = "LCa|" & Cadena_Orden_Z
                Label_Calificacion.BorderStyle = BorderStyles.Simple
                x1 = Label_Calificacion.Width - e.X
                y1 = Label_Calificacion.Height - e.Y
                Pulsado = True
            Case Else
                Label_Calificacion.BorderStyle = BorderStyles.NoBorder
        End Select
    End Sub

    ''' <summary>
    ''' A move shifts Left/Top by the pointer's offset from the grab point, and a resize sets
    ''' Width/Height to the stored gap plus the pointer position.
    ''' </summary>
    Private Sub Label_Calificacion_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label_Calificacion.MouseMove
        Select Case Label_Calificacion.Cursor
            Case Cursors.Hand
                If Pulsado Then
                    Label_Calificacion.BringToFront()
                    Label_Calificacion.Left -= x1 - e.X
                    Label_Calificacion.Top -= y1 - e.Y
                End If
            Case Cursors.PanSE
                If Pulsado Then
                    Label_Calificacion.BringToFront()
                    Label_Calificacion.Width = x1 + e.X
                    Label_Calificacion.Height = y1 + e.Y
                End If
        End Select
    End Sub

    ''' <summary>
    ''' Ends a move or resize started on this label.
    ''' </summary>
    Private Sub Label_Calificacion_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label_Calificacion.MouseUp
        Select Case Label_Calificacion.Cursor
            Case Cursors.Hand
                Pulsado = False
            Case Cursors.PanSE
                Pulsado = False
        End Select
    End Sub

#End Region

#Region " PictureBox_EscalaEnergetica "

    ''' <summary>
    ''' Unlike the label clicks, this click is refused while any of the three tool panels is
    ''' showing.
    ''' </summary>
    Private Sub PictureBox_EscalaEnergetica_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox_EscalaEnergetica.Click
        If Group_HerramientasImagenes.Visible Then Exit Sub
        If Group_HerramientasOtras.Visible Or Group_HerramientasTexto.Visible Then Exit Sub
        Group_HerramientasOtras.Visible = False
        Group_HerramientasTexto.Visible = False
        ' Becomes the target that the image tools (and RadioButton4) act on.
        Control_Imagen_Seleccionada = PictureBox_EscalaEnergetica
        Group_HerramientasImagenes.Left = 768
        Group_HerramientasImagenes.Top = 391
        Group_HerramientasImagenes.Visible = True
        ' Both RadioButton2 and RadioButton9 are unchecked and then rechecked, so their
        ' CheckedChanged handlers rerun for the new Control_Imagen_Seleccionada. DoEvents pumps
        ' messages after each change.
        RadioButton2.Checked = False
        Application.DoEvents()
        RadioButton2.Checked = True
        Application.DoEvents()
        RadioButton9.Checked = False
        Application.DoEvents()
        RadioButton9.Checked = True
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' The picture uses WinForms BorderStyle.FixedSingle/None, while the labels use the DevExpress
    ''' BorderStyles values.
    ''' </summary>
    Private Sub PictureBox_EscalaEnergetica_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox_EscalaEnergetica.MouseDown
        Select Case PictureBox_EscalaEnergetica.Cursor
            Case Cursors.Hand
                PictureBox_EscalaEnergetica.BringToFront()
                Cadena_Orden_Z = "PBEE|" & Cadena_Orden_Z
                PictureBox_EscalaEnergetica.BorderStyle = BorderStyle.FixedSingle
                x1 = e.X
                y1 = e.Y
                Pulsado = True
            Case Cursors.PanSE
                PictureBox_EscalaEnergetica.BringToFront()
                Cadena_Orden_Z = "PBEE|" & Cadena_Orden_Z
                PictureBox_EscalaEnergetica.BorderStyle = BorderStyle.FixedSingle
                x1 = PictureBox_EscalaEnergetica.Width - e.X
                y1 = PictureBox_EscalaEnergetica.Height - e.Y
                Pulsado = True
            ' Presses with any other cursor, such as the Cursors.No that RadioButton4 sets, land
            ' here and start no drag.
            Case Else
                PictureBox_EscalaEnergetica.BorderStyle = BorderStyle.None
        End Select
    End Sub

    ''' <summary>
    ''' Moving the picture carries Label_Calificacion, Label_Emisiones and Labe_Consumo with it, so
    ''' they keep their places over it. The delta comes from e, which does not change within this
    ''' event, so all four controls shift by the same amount even though the picture moves first.
    ''' </summary>
    Private Sub PictureBox_EscalaEnergetica_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox_EscalaEnergetica.MouseMove
        'Para mover correctamente los controles ya existentes al moverlo
        'Tengo que incluir aquí sus acciones para mover las etiquetas

        Select Case PictureBox_EscalaEnergetica.Cursor
            Case Cursors.Hand
                If Pulsado Then
                    PictureBox_EscalaEnergetica.BringToFront()
                    'SOLUCIÓN PARA AQUELLOS CONTROLES QUE NO DE MOUSEMOVE CUANDO TIENEN ENCIMA UNA IMAGEN.

                    On Error Resume Next

                    ' Under On Error Resume Next a failing statement is skipped and the rest still
                    ' run; On Error GoTo 0 afterwards restores normal error handling.
                    PictureBox_EscalaEnergetica.Left -= x1 - e.X
                    PictureBox_EscalaEnergetica.Top -= y1 - e.Y
                    ' Refresh and DoEvents redraw the picture at its new place before the labels
                    ' are moved and raised over it.
                    PictureBox_EscalaEnergetica.Refresh()
                    Application.DoEvents()

                    ' Each label is raised after the picture so it stays drawn on top;
                    ' Labe_Consumo is raised last and ends topmost.
                    Label_Calificacion.BringToFront()
                    Label_Calificacion.Left -= x1 - e.X
                    Label_Calificacion.Top -= y1 - e.Y

                    Label_Emisiones.BringToFront()
                    Label_Emisiones.Left -= x1 - e.X
                    Label_Emisiones.Top -= y1 - e.Y

                    Labe_Consumo.BringToFront()
                    Labe_Consumo.Left -= x1 - e.X
                    Labe_Consumo.Top -= y1 - e.Y

                    On Error GoTo 0

                End If

            Case Cursors.PanSE
                If Pulsado Then
                    PictureBox_EscalaEnergetica.BringToFront()

                    'SOLUCIÓN PARA AQUELLOS CONTROLES QUE NO DE MOUSEMOVE CUANDO TIENEN ENCIMA UNA IMAGEN.

                    On Error Resume Next

                    ' A resize changes only the picture; the three labels keep their positions and
                    ' are just raised above it again.
                    PictureBox_EscalaEnergetica.Width = x1 + e.X
                    PictureBox_EscalaEnergetica.Height = y1 + e.Y
                    PictureBox_EscalaEnergetica.Refresh()
                    Application.DoEvents()

                    Label_Calificacion.BringToFront()
                    Label_Emisiones.BringToFront()
                    Labe_Consumo.BringToFront()

                    On Error GoTo 0

                End If

        End Select
    End Sub

    ''' <summary>
    ''' After the picture's own "PBEE" tag (added on MouseDown), the three label tags are prepended
    ''' so Cadena_Orden_Z records them above the picture. Example: "PBEE|" becomes
    ''' "LCo|LE|LCa|PBEE|", which matches Labe_Consumo being raised last during the move.
    ''' </summary>
    Private Sub PictureBox_EscalaEnergetica_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox_EscalaEnergetica.MouseUp
        Select Case PictureBox_EscalaEnergetica.Cursor
            Case Cursors.Hand
                Pulsado = False
                Cadena_Orden_Z = "LCa|" & Cadena_Orden_Z
                Cadena_Orden_Z = "LE|" & Cadena_Orden_Z
                Cadena_Orden_Z = "LCo|" & Cadena_Orden_Z
            Case Cursors.PanSE
                Pulsado = False
                Cadena_Orden_Z = "LCa|" & Cadena_Orden_Z
                Cadena_Orden_Z = "LE|" & Cadena_Orden_Z
                Cadena_Orden_Z = "LCo|" & Cadena_Orden_Z
        End Select
    End Sub

#End Region

#Region " Label_Emisiones "

    ''' <summary>
    ''' Opens the text tools for Label_Emisiones, unless the text panel is already showing.
    ''' </summary>
    Private Sub Label_Emisiones_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label_Emisiones.Click
        If Group_HerramientasTexto.Visible Then Exit Sub
        Group_HerramientasOtras.Visible = False
        Group_HerramientasImagenes.Visible = False

        Control_Texto_Seleccionado = Label_Emisiones
        Group_HerramientasTexto.Left = 768
        Group_HerramientasTexto.Top = 391
        Group_HerramientasTexto.Visible = True
        RadioButton9.Checked = False
        Application.DoEvents()
        RadioButton9.Checked = True
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Tag "LE" matches the one PictureBox_EscalaEnergetica_MouseUp prepends for this label.
    ''' </summary>
    Private Sub Label_Emisiones_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label_Emisiones.MouseDown
        Select Case Label_Emisiones.Cursor
            Case Cursors.Hand
                Label_Emisiones.BringToFront()
                Cadena_Orden_Z = "LE|" & Cadena_Orden_Z
                Label_Emisiones.BorderStyle = BorderStyles.Simple
                x1 = e.X
                y1 = e.Y
                Pulsado = True
            Case Cursors.PanSE
                Label_Emisiones.BringToFront()
                Cadena_Orden_Z = "LE|" & Cadena_Orden_Z
                Label_Emisiones.BorderStyle = BorderStyles.Simple
                x1 = Label_Emisiones.Width - e.X
                y1 = Label_Emisiones.Height - e.Y
                Pulsado = True
            Case Else
                Label_Emisiones.BorderStyle = BorderStyles.NoBorder
        End Select
    End Sub

    ''' <summary>
    ''' This label can also be moved indirectly by PictureBox_EscalaEnergetica_MouseMove, which
    ''' changes its Left/Top directly without using this handler.
    ''' </summary>
    Private Sub Label_Emisiones_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label_Emisiones.MouseMove
        Select Case Label_Emisiones.Cursor
            Case Cursors.Hand
                If Pulsado Then
                    Label_Emisiones.BringToFront()
                    Label_Emisiones.Left -= x1 - e.X
                    Label_Emisiones.Top -= y1 - e.Y
                End If
            Case Cursors.PanSE
                If Pulsado Then
                    Label_Emisiones.BringToFront()
                    Label_Emisiones.Width = x1 + e.X
                    Label_Emisiones.Height = y1 + e.Y
                End If
        End Select
    End Sub

    ''' <summary>
    ''' Clears Pulsado for a move or resize begun on this label.
    ''' </summary>
    Private Sub Label_Emisiones_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label_Emisiones.MouseUp
        Select Case Label_Emisiones.Cursor
            Case Cursors.Hand
                Pulsado = False
            Case Cursors.PanSE
                Pulsado = False
        End Select
    End Sub

#End Region

#Region " Label_Consumo "

    ''' <summary>
    ''' Handlers use the control name Labe_Consumo; selecting it here makes it the target of the
    ''' text tools.
    ''' </summary>
    Private Sub Labe_Consumo_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Labe_Consumo.Click
        If Group_HerramientasTexto.Visible Then Exit Sub
        Group_HerramientasOtras.Visible = False
        Group_HerramientasImagenes.Visible = False

        Control_Texto_Seleccionado = Labe_Consumo
        Group_HerramientasTexto.Left = 768
        Group_HerramientasTexto.Top = 391
        Group_HerramientasTexto.Visible = True
        RadioButton9.Checked = False
        Application.DoEvents()
        RadioButton9.Checked = True
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Tag "LCo" matches the one PictureBox_EscalaEnergetica_MouseUp puts at the head of
    ''' Cadena_Orden_Z.
    ''' </summary>
    Private Sub Labe_Consumo_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Labe_Consumo.MouseDown
        Select Case Labe_Consumo.Cursor
            Case Cursors.Hand
                Labe_Consumo.BringToFront()
                Cadena_Orden_Z = "LCo|" & Cadena_Orden_Z
                Labe_Consumo.BorderStyle = BorderStyles.Simple
                x1 = e.X
                y1 = e.Y
                Pulsado = True
            Case Cursors.PanSE
                Labe_Consumo.BringToFront()
                Cadena_Orden_Z = "LCo|" & Cadena_Orden_Z
                Labe_Consumo.BorderStyle = BorderStyles.Simple
                x1 = Labe_Consumo.Width - e.X
                y1 = Labe_Consumo.Height - e.Y
                Pulsado = True
            Case Else
                Labe_Consumo.BorderStyle = BorderStyles.NoBorder
        End Select
    End Sub

    ''' <summary>
    ''' A direct drag here moves only this label, while dragging the picture moves it together with
    ''' the other two labels.
    ''' </summary>
    Private Sub Labe_Consumo_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Labe_Consumo.MouseMove
        Select Case Labe_Consumo.Cursor
            Case Cursors.Hand
                If Pulsado Then
                    Labe_Consumo.BringToFront()
                    Labe_Consumo.Left -= x1 - e.X
                    Labe_Consumo.Top -= y1 - e.Y
                End If
            Case Cursors.PanSE
                If Pulsado Then
                    Labe_Consumo.BringToFront()
                    Labe_Consumo.Width = x1 + e.X
                    Labe_Consumo.Height = y1 + e.Y
                End If
        End Select
    End Sub

    ''' <summary>
    ''' Clears the shared flag when the cursor is still Hand or PanSE.
    ''' </summary>
    Private Sub Labe_Consumo_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Labe_Consumo.MouseUp
        Select Case Labe_Consumo.Cursor
            Case Cursors.Hand
                Pulsado = False
            Case Cursors.PanSE
                Pulsado = False
        End Select
    End Sub

#End Region

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click

    End Sub

    ''' <summary>
    ''' Sets the selected image's cursor to Cursors.No and removes its border, so its next MouseDown
    ''' takes Case Else and moving and resizing stay off until the cursor is changed again. Any
    ''' exception, such as a NullReferenceException when Control_Imagen_Seleccionada is Nothing, is
    ''' swallowed.
    ''' </summary>
    Private Sub RadioButton4_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton4.CheckedChanged
        Try
            Control_Imagen_Seleccionada.Cursor = Cursors.No
            Control_Imagen_Seleccionada.BorderStyle = BorderStyle.None
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Picture_03_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Picture_03.Click

    End Sub

End Class
