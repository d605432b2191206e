' Lets the user lay out an advertising page on screen. Two labels can be dragged or resized with
' the mouse, a panel scrolls vertically between fixed limits, and five thumbnails choose the page
' model. Double-clicking a label switches it between move mode (Hand cursor) and resize mode
' (PanSE cursor). In either mode, mouse-down records an offset, mouse-move applies it while the
' pressed flag is set, and mouse-up clears the flag. Choosing a thumbnail reloads the model, fills
' it with the property's data and reloads its image list, in that order.
Imports DevExpress.XtraEditors
Imports DevExpress.Utils
Imports DevExpress.XtraBars
Imports System.Windows.Forms.ImageLayout
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.Utils.Frames
Imports System.Math
Imports System.Data.SqlClient
Imports System.Data.DataTable
Imports DevExpress.XtraEditors.Repository
Imports System.Net.Mail
Imports System.Data.OleDb
Imports DevExpress.XtraRichEdit
Imports DevExpress.XtraRichEdit.Commands
Imports DevExpress.XtraRichEdit.API.Native
Imports PdfSharp
Imports PdfSharp.Drawing
Imports PdfSharp.Pdf
Imports GarleMex.Ficha_Datos_Inmueble

Partial Public Class Pagina_Publicitaria
    Inherits System.Windows.Forms.Form

#Region " Variables Globales en PAGINAS PUBLICITARIAS "

    ''' <summary>
    ''' Drag state shared by both labels: the grab offset and whether a button is held. Only one
    ''' label can be dragged at a time, because every mouse-up on either label clears the flag.
    ''' </summary>
    Dim x1 As Integer
    Dim y1 As Integer
    Dim Pulsado As Boolean

    ''' <summary>
    ''' Separate drag state for Panel2, so scrolling the panel does not disturb a label drag.
    ''' </summary>
    Dim x2 As Integer
    Dim y2 As Integer
    Dim Pulsado2 As Boolean
    ''' <summary>
    ''' Cleared on every mouse move over Panel2, whether or not the panel is being dragged.
    ''' </summary>
    Dim ImagenTraspasada As String

    ''' <summary>
    ''' The label that the text tool group will act on, set when a label is clicked.
    ''' </summary>
    Dim Control_Texto_Seleccionado As LabelControl

#End Region

#Region " Control TituloExplicacion en PAGINAS PUBLICITARIAS "

    Private Sub LabelControl_TituloExplicacion_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles LabelControl_TituloExplicacion.Click

        ' Runs only while the text tools are hidden, and bails out if the image or other tool
        ' group is open. At most one tool group is ever shown this way.
        If Group_HerramientasTexto.Visible = False Then
            If Group_HerramientasImagenes.Visible = True Or Group_HerramientasOtras.Visible = True Then Exit Sub

            Group_HerramientasOtras.Visible = False
            Group_HerramientasImagenes.Visible = False

            ' Records which label the text tools now edit before the group is shown.
            Control_Texto_Seleccionado = LabelControl_TituloExplicacion

            Group_HerramientasTexto.Left = 768
            Group_HerramientasTexto.Top = 391
            Group_HerramientasTexto.Visible = True

            ' Unchecking and then rechecking RadioButton9, with DoEvents after each change, makes
            ' sure a checked change is raised even if it was already checked. Setting Checked to
            ' its current value raises no event.
            RadioButton9.Checked = False
            Application.DoEvents()
            RadioButton9.Checked = True
            Application.DoEvents()

        End If

    End Sub

    ''' <summary>
    ''' Any cursor other than PanSE, including the label's initial one, switches to PanSE. So the
    ''' first double-click from a default cursor enters resize mode, not move mode.
    ''' </summary>
    Private Sub LabelControl_TituloExplicacion_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles LabelControl_TituloExplicacion.DoubleClick

        If LabelControl_TituloExplicacion.Cursor = System.Windows.Forms.Cursors.PanSE Then
            LabelControl_TituloExplicacion.Cursor = System.Windows.Forms.Cursors.Hand
        Else
            LabelControl_TituloExplicacion.Cursor = System.Windows.Forms.Cursors.PanSE
        End If

    End Sub

    ''' <summary>
    ''' In Hand mode this stores where inside the label the pointer grabbed it. In PanSE mode it
    ''' stores the gap from the pointer to the right and bottom edges. For example, width 200 and a
    ''' click at X=180 give x1=20. With any other cursor nothing is recorded and no drag starts.
    ''' </summary>
    Private Sub LabelControl_TituloExplicacion_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles LabelControl_TituloExplicacion.MouseDown


        Select Case LabelControl_TituloExplicacion.Cursor
            Case Cursors.Hand
                x1 = e.X
                y1 = e.Y
                Pulsado = True

            Case Cursors.PanSE
                x1 = LabelControl_TituloExplicacion.Width - e.X
                y1 = LabelControl_TituloExplicacion.Height - e.Y
                Pulsado = True

        End Select

    End Sub

    ''' <summary>
    ''' Coordinates are relative to the label, which moves with the drag. Shifting Left by e.X - x1
    ''' puts the grab point back under the pointer. For example, x1=30 and e.X=45 move the label 15
    ''' pixels right.
    ''' </summary>
    Private Sub LabelControl_TituloExplicacion_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles LabelControl_TituloExplicacion.MouseMove


        Select Case LabelControl_TituloExplicacion.Cursor
            Case Cursors.Hand
                If Pulsado = True Then
                    LabelControl_TituloExplicacion.Left = LabelControl_TituloExplicacion.Left - (x1 - e.X)
                    LabelControl_TituloExplicacion.Top = LabelControl_TituloExplicacion.Top - (y1 - e.Y)
                End If

            ' The width and height keep the original gap to the edge. With x1=20 and the pointer
            ' at X=250, the width becomes 270. No minimum is applied, so dragging far up or left
            ' can shrink the label to nothing.
            Case Cursors.PanSE
                If Pulsado = True Then
                    LabelControl_TituloExplicacion.Width = x1 + e.X
                    LabelControl_TituloExplicacion.Height = y1 + e.Y
                End If

        End Select

    End Sub


    ''' <summary>
    ''' Both modes simply release the drag. With any other cursor the flag is left as it was.
    ''' </summary>
    Private Sub LabelControl_TituloExplicacion_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles LabelControl_TituloExplicacion.MouseUp


        Select Case LabelControl_TituloExplicacion.Cursor
            Case Cursors.Hand
                Pulsado = False

            Case Cursors.PanSE
                Pulsado = False

        End Select

    End Sub

#End Region

#Region " Control ExplicacionGeneral en PAGINAS PUBLICITARIAS "

    Private Sub LabelControl_ExplicacionGeneral_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles LabelControl_ExplicacionGeneral.Click

        If Group_HerramientasTexto.Visible = False Then
            If Group_HerramientasImagenes.Visible = True Or Group_HerramientasOtras.Visible = True Then Exit Sub

            Group_HerramientasOtras.Visible = False
            Group_HerramientasImagenes.Visible = False

            Control_Texto_Seleccionado = LabelControl_ExplicacionGeneral

            Group_HerramientasTexto.Left = 768
            Group_HerramientasTexto.Top = 391
            Group_HerramientasTexto.Visible = True

            RadioButton9.Checked = False
            Application.DoEvents()
            RadioButton9.Checked = True
            Application.DoEvents()

        End If

    End Sub

    Private Sub LabelControl_ExplicacionGeneral_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles LabelControl_ExplicacionGeneral.DoubleClick

        If LabelControl_ExplicacionGeneral.Cursor = System.Windows.Forms.Cursors.PanSE Then
            LabelControl_ExplicacionGeneral.Cursor = System.Windows.Forms.Cursors.Hand
        Else
            LabelControl_ExplicacionGeneral.Cursor = System.Windows.Forms.Cursors.PanSE
        End If

    End Sub

    ''' <summary>
    ''' Unlike the title label, this one is raised above overlapping controls and given a simple
    ''' border when grabbed. The border is not reset on mouse-up.
    ''' </summary>
    Private Sub LabelControl_ExplicacionGeneral_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles LabelControl_ExplicacionGeneral.MouseDown


        Select Case LabelControl_ExplicacionGeneral.Cursor
            Case Cursors.Hand
                LabelControl_ExplicacionGeneral.BringToFront()
                LabelControl_ExplicacionGeneral.BorderStyle = BorderStyles.Simple
                x1 = e.X
                y1 = e.Y
                Pulsado = True

            Case Cursors.PanSE
                LabelControl_ExplicacionGeneral.BringToFront()
                LabelControl_ExplicacionGeneral.BorderStyle = BorderStyles.Simple
                x1 = LabelControl_ExplicacionGeneral.Width - e.X
                y1 = LabelControl_ExplicacionGeneral.Height - e.Y
                Pulsado = True

        End Select

    End Sub

    Private Sub LabelControl_ExplicacionGeneral_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles LabelControl_ExplicacionGeneral.MouseMove


        Select Case LabelControl_ExplicacionGeneral.Cursor
            Case Cursors.Hand
                If Pulsado = True Then
                    LabelControl_ExplicacionGeneral.Left = LabelControl_ExplicacionGeneral.Left - (x1 - e.X)
                    LabelControl_ExplicacionGeneral.Top = LabelControl_ExplicacionGeneral.Top - (y1 - e.Y)
                End If

            Case Cursors.PanSE
                If Pulsado = True Then
                    LabelControl_ExplicacionGeneral.Width = x1 + e.X
                    LabelControl_ExplicacionGeneral.Height = y1 + e.Y
                End If

        End Select

    End Sub

    Private Sub LabelControl_ExplicacionGeneral_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles LabelControl_ExplicacionGeneral.MouseUp


        Select Case LabelControl_ExplicacionGeneral.Cursor
            Case Cursors.Hand
                Pulsado = False

            Case Cursors.PanSE
                Pulsado = False

        End Select

    End Sub

#End Region

#Region " Control Panel2 en PAGINAS PUBLICITARIAS "

    ''' <summary>
    ''' Records the vertical grab point. Only Y is used when the panel moves.
    ''' </summary>
    Private Sub Panel2_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel2.MouseDown

        x2 = e.X
        y2 = e.Y
        Pulsado2 = True

    End Sub

    ''' <summary>
    ''' The candidate Top is Top - (y2 - e.Y), clamped to the range -413 to 9. For example, Top=0,
    ''' y2=50 and e.Y=70 give 20, which is 10 or more, so Top becomes 9. A candidate of -413 or less
    ''' becomes -413.
    ''' </summary>
    Private Sub Panel2_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel2.MouseMove

        If Pulsado2 = True Then
            If (Panel2.Top - (y2 - e.Y)) < 10 Then
                If (Panel2.Top - (y2 - e.Y)) > -413 Then
                    Panel2.Top = Panel2.Top - (y2 - e.Y)
                Else
                    Panel2.Top = -413
                End If
            Else
                Panel2.Top = 9
            End If
        End If
        ImagenTraspasada = ""

    End Sub

    Private Sub Panel2_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel2.MouseUp

        Pulsado2 = False

    End Sub

    ''' <summary>
    ''' Each thumbnail highlights only itself and picks a fixed model number: PictureBox2 is 1, 3 is
    ''' 2, 4 is 3, 6 is 4 and 7 is 5. The model is loaded before the property's data is put into it,
    ''' and the image list is refreshed last.
    ''' </summary>
    Private Sub PictureBox2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox2.Click
        PictureBox2.BorderStyle = BorderStyle.FixedSingle
        PictureBox3.BorderStyle = BorderStyle.None
        PictureBox4.BorderStyle = BorderStyle.None
        PictureBox6.BorderStyle = BorderStyle.None
        PictureBox7.BorderStyle = BorderStyle.None

        ' The model number is stored in the shared field before the loads, so later code that
        ' reads the field sees the new choice.
        NumeroModelo_PaginaPublicitaria = 1
        Load_ModeloPublicitario(NumeroModelo_PaginaPublicitaria)
        Load_Carga_Datos_Inmueble_en_Modelo_Publicitario(NumeroModelo_PaginaPublicitaria, NumeroInmueble_PaginaPublicitaria)
        Carga_Lista_de_Imagenes_del_Inmueble()


    End Sub

    ''' <summary>
    ''' Same sequence as PictureBox2, for model 2.
    ''' </summary>
    Private Sub PictureBox3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox3.Click
        PictureBox2.BorderStyle = BorderStyle.None
        PictureBox3.BorderStyle = BorderStyle.FixedSingle
        PictureBox4.BorderStyle = BorderStyle.None
        PictureBox6.BorderStyle = BorderStyle.None
        PictureBox7.BorderStyle = BorderStyle.None

        NumeroModelo_PaginaPublicitaria = 2
        Load_ModeloPublicitario(NumeroModelo_PaginaPublicitaria)
        Load_Carga_Datos_Inmueble_en_Modelo_Publicitario(NumeroModelo_PaginaPublicitaria, NumeroInmueble_PaginaPublicitaria)
        Carga_Lista_de_Imagenes_del_Inmueble()

    End Sub

    ''' <summary>
    ''' Same sequence as PictureBox2, for model 3.
    ''' </summary>
    Private Sub PictureBox4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox4.Click
        PictureBox2.BorderStyle = BorderStyle.None
        PictureBox3.BorderStyle = BorderStyle.None
        PictureBox4.BorderStyle = BorderStyle.FixedSingle
        PictureBox6.BorderStyle = BorderStyle.None
        PictureBox7.BorderStyle = BorderStyle.None

        NumeroModelo_PaginaPublicitaria = 3
        Load_ModeloPublicitario(NumeroModelo_PaginaPublicitaria)
        Load_Carga_Datos_Inmueble_en_Modelo_Publicitario(NumeroModelo_PaginaPublicitaria, NumeroInmueble_PaginaPublicitaria)
        Carga_Lista_de_Imagenes_del_Inmueble()

    End Sub

    ''' <summary>
    ''' Same sequence as PictureBox2, for model 4.
    ''' </summary>
    Private Sub PictureBox6_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox6.Click
        PictureBox2.BorderStyle = BorderStyle.None
        PictureBox3.BorderStyle = BorderStyle.None
        PictureBox4.BorderStyle = BorderStyle.None
        PictureBox6.BorderStyle = BorderStyle.FixedSingle
        PictureBox7.BorderStyle = BorderStyle.None

        NumeroModelo_PaginaPublicitaria = 4
        Load_ModeloPublicitario(NumeroModelo_PaginaPublicitaria)
        Load_Carga_Datos_Inmueble_en_Modelo_Publicitario(NumeroModelo_PaginaPublicitaria, NumeroInmueble_PaginaPublicitaria)
        Carga_Lista_de_Imagenes_del_Inmueble()

    End Sub

    ''' <summary>
    ''' Same sequence as PictureBox2, for model 5.
    ''' </summary>
    Private Sub PictureBox7_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox7.Click
        PictureBox2.BorderStyle = BorderStyle.None
        PictureBox3.BorderStyle = BorderStyle.None
        PictureBox4.BorderStyle = BorderStyle.None
        PictureBox6.BorderStyle = BorderStyle.None
        PictureBox7.BorderStyle = BorderStyle.FixedSingle

        NumeroModelo_PaginaPublicitaria = 5
        Load_ModeloPublicitario(NumeroModelo_PaginaPublicitaria)
        Load_Carga_Datos_Inmueble_en_Modelo_Publicitario(NumeroModelo_PaginaPublicitaria, NumeroInmueble_PaginaPublicitaria)
        Carga_Lista_de_Imagenes_del_Inmueble()

    End Sub

#End Region

End Class
