' Runs the property form's side menu and the look of its Save and Close buttons. Each menu click
' handler repeats the same three steps in a fixed order. First it repaints all ten menu buttons so
' that only the clicked one is highlighted. Then it hides all ten content panels and shows and
' positions the one panel tied to that button. The Documentos, Videos and Interesados handlers
' then reload that panel's data. No handler records which tab was active, because each one resets
' every button and panel before marking its own.
Imports System.Drawing
Imports System.Web.UI
Imports System.Windows.Media
Imports DevExpress.Data
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraScheduler
Imports GarleMex.CAD_Propietarios
Imports GarleMex.CAD_Seguimiento
Imports GarleMex.ToolsStrib

Partial Public Class Ficha_Inmueble
    Inherits System.Windows.Forms.Form

    'MENU DE OPCIONES
    Private Sub Button_Venta_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Venta.Click

        'BOTON ALQUILER
        Button_Alquiler.Appearance.BackColor = System.Drawing.Color.White
        ' Each button first gets the idle look: a White to PowderBlue background with black text.
        ' This undoes whatever highlight an earlier click left behind. Colors are written in full
        ' as System.Drawing.Color because the imported System.Windows.Media also defines a Color
        ' type, and the bare name would be ambiguous.
        Button_Alquiler.Appearance.BackColor2 = System.Drawing.Color.PowderBlue
        Button_Alquiler.ForeColor = System.Drawing.Color.Black

        'BOTON CARACTERISTICAS
        Button_Caracteresticas.Appearance.BackColor = System.Drawing.Color.White
        Button_Caracteresticas.Appearance.BackColor2 = System.Drawing.Color.PowderBlue
        Button_Caracteresticas.ForeColor = System.Drawing.Color.Black

        'BOTON DOCUMENTOS
        Button_Documentos.Appearance.BackColor = System.Drawing.Color.White
        Button_Documentos.Appearance.BackColor2 = System.Drawing.Color.PowderBlue
        Button_Documentos.ForeColor = System.Drawing.Color.Black

        'BOTON FOTOS
        Button_Fotos.Appearance.BackColor = System.Drawing.Color.White
        Button_Fotos.Appearance.BackColor2 = System.Drawing.Color.PowderBlue
        Button_Fotos.ForeColor = System.Drawing.Color.Black

        'BOTON INSTALACIONES
        Button_Instalaciones.Appearance.BackColor = System.Drawing.Color.White
        Button_Instalaciones.Appearance.BackColor2 = System.Drawing.Color.PowderBlue
        Button_Instalaciones.ForeColor = System.Drawing.Color.Black

        'BOTON PROPIETARIOS
        Button_Propietarios.Appearance.BackColor = System.Drawing.Color.White
        Button_Propietarios.Appearance.BackColor2 = System.Drawing.Color.PowderBlue
        Button_Propietarios.ForeColor = System.Drawing.Color.Black

        'BOTON SITUACION
        Button_Situacion.Appearance.BackColor = System.Drawing.Color.White
        Button_Situacion.Appearance.BackColor2 = System.Drawing.Color.PowderBlue
        Button_Situacion.ForeColor = System.Drawing.Color.Black

        'BOTON VENTAS
        Button_Venta.Appearance.BackColor = System.Drawing.Color.DarkSlateGray
        ' Only the clicked button gets DarkSlateGray with white text. BackColor2 stays PowderBlue
        ' in both states, so the highlight changes only the starting color and the text color. Any
        ' new menu button must be reset in every handler's list, or it will keep a stale
        ' highlight.
        Button_Venta.Appearance.BackColor2 = System.Drawing.Color.PowderBlue
        Button_Venta.ForeColor = System.Drawing.Color.White

        'BOTON VIDEOS
        Button_Videos.Appearance.BackColor = System.Drawing.Color.White
        Button_Videos.Appearance.BackColor2 = System.Drawing.Color.PowderBlue
        Button_Videos.ForeColor = System.Drawing.Color.Black

        'BOTON INTERESADOS
        Button_Interesados.Appearance.BackColor = System.Drawing.Color.White
        Button_Interesados.Appearance.BackColor2 = System.Drawing.Color.PowderBlue
        Button_Interesados.ForeColor = System.Drawing.Color.Black

        ' All ten panels are hidden, including Panel_Ventas, which is about to be shown. This
        ' leaves exactly one panel visible after the handler whichever panel was open before.
        ' Skipping a panel here would let two panels overlap at the same spot.
        With Me
            .Panel_Alquiler.Visible = False
            .Panel_Caracteristicas.Visible = False
            .Panel_Documentos.Visible = False
            .Panel_Fotos.Visible = False
            .Panel_Instalaciones.Visible = False
            .Panel_Propietarios.Visible = False
            .Panel_Situacion.Visible = False
            .Panel_Ventas.Visible = False
            .Panel_Videos.Visible = False
            .Panel_Visitas.Visible = False
        End With

        ' The panel is made visible before it is moved. Both changes happen in the same handler,
        ' so the user sees it only at its final place.
        Panel_Ventas.Visible = True
        ' The position is worked out again on every click from Panel1's current Top, so the panel
        ' follows Panel1 if it has moved. For example, with Panel1.Top at 40 the panel is placed
        ' at X 190, Y 271. Every handler in this file uses this same X 190 and offset of 231.
        Dim ubic As Point
        ubic.X = 190
        ubic.Y = 231 + Panel1.Top
        Panel_Ventas.Location = ubic

    End Sub


    ''' <summary>
    ''' Follows the same reset, hide and show sequence as the Ventas handler, with Propietarios as
    ''' the active button and panel. It loads no data, so the owners panel shows whatever its
    ''' controls already hold from earlier loading.
    ''' </summary>
    Private Sub Button_Propietarios_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Propietarios.Click

        'BOTON ALQUILER
        Button_Alquiler.Appearance.BackColor = System.Drawing.Color.White
        Button_Alquiler.Appearance.BackColor2 = System.Drawing.Color.PowderBlue
        Button_Alquiler.ForeColor = System.Drawing.Color.Black

        'BOTON CARACTERISTICAS
        Button_Caracteresticas.Appearance.BackColor = System.Drawing.Color.White
        Button_Caracteresticas.Appearance.BackColor2 = System.Drawing.Color.PowderBlue
        Button_Caracteresticas.ForeColor = System.Drawing.Color.Black

        'BOTON DOCUMENTOS
        Button_Documentos.Appearance.BackColor = System.Drawing.Color.White
        Button_Documentos.Appearance.BackColor2 = System.Drawing.Color.PowderBlue
        Button_Documentos.ForeColor = System.Drawing.Color.Black

        'BOTON FOTOS
        Button_Fotos.Appearance.BackColor = System.Drawing.Color.White
        Button_Fotos.Appearance.BackColor2 = System.Drawing.Color.PowderBlue
        Button_Fotos.ForeColor = System.Drawing.Color.Black

        'BOTON INSTALACIONES
        Button_Instalaciones.Appearance.BackColor = System.Drawing.Color.White
        Button_Instalaciones.Appearance.BackColor2 = System.Drawing.Color.PowderBlue
        Button_Instalaciones.ForeColor = System.Drawing.Color.Black

        'BOTON PROPIETARIOS
        Button_Propietarios.Appearance.BackColor = System.Drawing.Color.DarkSlateGray
        Button_Propietarios.Appearance.BackColor2 = System.Drawing.Color.PowderBlue
        Button_Propietarios.ForeColor = System.Drawing.Color.White

        'BOTON SITUACION
        Button_Situacion.Appearance.BackColor = System.Drawing.Color.White
        Button_Situacion.Appearance.BackColor2 = System.Drawing.Color.PowderBlue
        Button_Situacion.ForeColor = System.Drawing.Color.Black

        'BOTON VENTAS
        Button_Venta.Appearance.BackColor = System.Drawing.Color.White
        Button_Venta.Appearance.BackColor2 = System.Drawing.Color.PowderBlue
        Button_Venta.ForeColor = System.Drawing.Color.Black

        'BOTON VIDEOS
        Button_Videos.Appearance.BackColor = System.Drawing.Color.White
        Button_Videos.Appearance.BackColor2 = System.Drawing.Color.PowderBlue
        Button_Videos.ForeColor = System.Drawing.Color.Black

        'BOTON INTERESADOS
        Button_Interesados.Appearance.BackColor = System.Drawing.Color.White
        Button_Interesados.Appearance.BackColor2 = System.Drawing.Color.PowderBlue
        Button_Interesados.ForeColor = System.Drawing.Color.Black

        ' Every panel is hidden again here, just as in the Ventas handler, so opening Propietarios
        ' from any tab leaves only Panel_Propietarios visible.
        With Me
            .Panel_Alquiler.Visible = False
            .Panel_Caracteristicas.Visible = False
            .Panel_Documentos.Visible = False
            .Panel_Fotos.Visible = False
            .Panel_Instalaciones.Visible = False
            .Panel_Propietarios.Visible = False
            .Panel_Situacion.Visible = False
            .Panel_Ventas.Visible = False
            .Panel_Videos.Visible = False
            .Panel_Visitas.Visible = False
        End With

        ' Panel_Propietarios is shown and then placed at X 190 and 231 below Panel1's current Top.
        Panel_Propietarios.Visible = True
        Dim ubic As Point
        ubic.X = 190
        ubic.Y = 231 + Panel1.Top
        Panel_Propietarios.Location = ubic

    End Sub

    ''' <summary>
    ''' Highlights Documentos and shows Panel_Documentos in the same way as the other menu handlers.
    ''' It then refreshes the document list each time the tab is opened.
    ''' </summary>
    Private Sub Button_Documentos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Documentos.Click

        'BOTON ALQUILER
        Button_Alquiler.Appearance.BackColor = System.Drawing.Color.White
        Button_Alquiler.Appearance.BackColor2 = System.Drawing.Color.PowderBlue
        Button_Alquiler.ForeColor = System.Drawing.Color.Black

        'BOTON CARACTERISTICAS
        Button_Caracteresticas.Appearance.BackColor = System.Drawing.Color.White
        Button_Caracteresticas.Appearance.BackColor2 = System.Drawing.Color.PowderBlue
        Button_Caracteresticas.ForeColor = System.Drawing.Color.Black

        'BOTON DOCUMENTOS
        Button_Documentos.Appearance.BackColor = System.Drawing.Color.DarkSlateGray
        Button_Documentos.Appearance.BackColor2 = System.Drawing.Color.PowderBlue
        Button_Documentos.ForeColor = System.Drawing.Color.White

        'BOTON FOTOS
        Button_Fotos.Appearance.BackColor = System.Drawing.Color.White
        Button_Fotos.Appearance.BackColor2 = System.Drawing.Color.PowderBlue
        Button_Fotos.ForeColor = System.Drawing.Color.Black

        'BOTON INSTALACIONES
        Button_Instalaciones.Appearance.BackColor = System.Drawing.Color.White
        Button_Instalaciones.Appearance.BackColor2 = System.Drawing.Color.PowderBlue
        Button_Instalaciones.ForeColor = System.Drawing.Color.Black

        'BOTON PROPIETARIOS
        Button_Propietarios.Appearance.BackColor = System.Drawing.Color.White
        Button_Propietarios.Appearance.BackColor2 = System.Drawing.Color.PowderBlue
        Button_Propietarios.ForeColor = System.Drawing.Color.Black

        'BOTON SITUACION
        Button_Situacion.Appearance.BackColor = System.Drawing.Color.White
        Button_Situacion.Appearance.BackColor2 = System.Drawing.Color.PowderBlue
        Button_Situacion.ForeColor = System.Drawing.Color.Black

        'BOTON VENTAS
        Button_Venta.Appearance.BackColor = System.Drawing.Color.White
        Button_Venta.Appearance.BackColor2 = System.Drawing.Color.PowderBlue
        Button_Venta.ForeColor = System.Drawing.Color.Black

        'BOTON VIDEOS
        Button_Videos.Appearance.BackColor = System.Drawing.Color.White
        Button_Videos.Appearance.BackColor2 = System.Drawing.Color.PowderBlue
        Button_Videos.ForeColor = System.Drawing.Color.Black

        'BOTON INTERESADOS
        Button_Interesados.Appearance.BackColor = System.Drawing.Color.White
        Button_Interesados.Appearance.BackColor2 = System.Drawing.Color.PowderBlue
        Button_Interesados.ForeColor = System.Drawing.Color.Black

        ' All ten panels are hidden first, so the documents panel never appears on top of the tab
        ' that was open before.
        With Me
            .Panel_Alquiler.Visible = False
            .Panel_Caracteristicas.Visible = False
            .Panel_Documentos.Visible = False
            .Panel_Fotos.Visible = False
            .Panel_Instalaciones.Visible = False
            .Panel_Propietarios.Visible = False
            .Panel_Situacion.Visible = False
            .Panel_Ventas.Visible = False
            .Panel_Videos.Visible = False
            .Panel_Visitas.Visible = False
        End With

        ' Showing and positioning come before the list is loaded, so Lista_Documentos fills a
        ' panel that is already visible and in place.
        Panel_Documentos.Visible = True
        Dim ubic As Point
        ubic.X = 190
        ubic.Y = 231 + Panel1.Top
        Panel_Documentos.Location = ubic

        ' Runs on every click, not only on the first one. Reopening the tab therefore reloads the
        ' documents rather than keeping a cached list.
        Lista_Documentos()
    End Sub

    ''' <summary>
    ''' Highlights Videos and shows Panel_Videos. Like the Documentos handler, it ends by reloading
    ''' that panel's contents.
    ''' </summary>
    Private Sub Button_Videos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Videos.Click

        'BOTON ALQUILER
        Button_Alquiler.Appearance.BackColor = System.Drawing.Color.White
        Button_Alquiler.Appearance.BackColor2 = System.Drawing.Color.PowderBlue
        Button_Alquiler.ForeColor = System.Drawing.Color.Black

        'BOTON CARACTERISTICAS
        Button_Caracteresticas.Appearance.BackColor = System.Drawing.Color.White
        Button_Caracteresticas.Appearance.BackColor2 = System.Drawing.Color.PowderBlue
        Button_Caracteresticas.ForeColor = System.Drawing.Color.Black

        'BOTON DOCUMENTOS
        Button_Documentos.Appearance.BackColor = System.Drawing.Color.White
        Button_Documentos.Appearance.BackColor2 = System.Drawing.Color.PowderBlue
        Button_Documentos.ForeColor = System.Drawing.Color.Black

        'BOTON FOTOS
        Button_Fotos.Appearance.BackColor = System.Drawing.Color.White
        Button_Fotos.Appearance.BackColor2 = System.Drawing.Color.PowderBlue
        Button_Fotos.ForeColor = System.Drawing.Color.Black

        'BOTON INSTALACIONES
        Button_Instalaciones.Appearance.BackColor = System.Drawing.Color.White
        Button_Instalaciones.Appearance.BackColor2 = System.Drawing.Color.PowderBlue
        Button_Instalaciones.ForeColor = System.Drawing.Color.Black

        'BOTON PROPIETARIOS
        Button_Propietarios.Appearance.BackColor = System.Drawing.Color.White
        Button_Propietarios.Appearance.BackColor2 = System.Drawing.Color.PowderBlue
        Button_Propietarios.ForeColor = System.Drawing.Color.Black

        'BOTON SITUACION
        Button_Situacion.Appearance.BackColor = System.Drawing.Color.White
        Button_Situacion.Appearance.BackColor2 = System.Drawing.Color.PowderBlue
        Button_Situacion.ForeColor = System.Drawing.Color.Black

        'BOTON VENTAS
        Button_Venta.Appearance.BackColor = System.Drawing.Color.White
        Button_Venta.Appearance.BackColor2 = System.Drawing.Color.PowderBlue
        Button_Venta.ForeColor = System.Drawing.Color.Black

        'BOTON VIDEOS
        Button_Videos.Appearance.BackColor = System.Drawing.Color.DarkSlateGray
        Button_Videos.Appearance.BackColor2 = System.Drawing.Color.PowderBlue
        Button_Videos.ForeColor = System.Drawing.Color.White

        'BOTON INTERESADOS
        Button_Interesados.Appearance.BackColor = System.Drawing.Color.White
        Button_Interesados.Appearance.BackColor2 = System.Drawing.Color.PowderBlue
        Button_Interesados.ForeColor = System.Drawing.Color.Black

        ' The full hide pass comes before the show, so clicking Videos while Videos is already
        ' open still goes through hide, show and reload.
        With Me
            .Panel_Alquiler.Visible = False
            .Panel_Caracteristicas.Visible = False
            .Panel_Documentos.Visible = False
            .Panel_Fotos.Visible = False
            .Panel_Instalaciones.Visible = False
            .Panel_Propietarios.Visible = False
            .Panel_Situacion.Visible = False
            .Panel_Ventas.Visible = False
            .Panel_Videos.Visible = False
            .Panel_Visitas.Visible = False
        End With

        ' Panel_Videos goes to the same spot as every other panel, X 190 and 231 below Panel1's
        ' Top.
        Panel_Videos.Visible = True
        Dim ubic As Point
        ubic.X = 190
        ubic.Y = 231 + Panel1.Top
        Panel_Videos.Location = ubic

        ' Lista_Videos is called after the panel is visible and positioned. Like Lista_Documentos,
        ' it runs again on each click of the button.
        Lista_Videos()

    End Sub

    ''' <summary>
    ''' The Interesados button is paired with Panel_Visitas, not with a panel of the same name. The
    ''' only link between this button and that panel is this handler, so changing either name means
    ''' updating it here.
    ''' </summary>
    Private Sub Button_Interesados_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Interesados.Click

        'BOTON ALQUILER
        Button_Alquiler.Appearance.BackColor = System.Drawing.Color.White
        Button_Alquiler.Appearance.BackColor2 = System.Drawing.Color.PowderBlue
        Button_Alquiler.ForeColor = System.Drawing.Color.Black

        'BOTON CARACTERISTICAS
        Button_Caracteresticas.Appearance.BackColor = System.Drawing.Color.White
        Button_Caracteresticas.Appearance.BackColor2 = System.Drawing.Color.PowderBlue
        Button_Caracteresticas.ForeColor = System.Drawing.Color.Black

        'BOTON DOCUMENTOS
        Button_Documentos.Appearance.BackColor = System.Drawing.Color.White
        Button_Documentos.Appearance.BackColor2 = System.Drawing.Color.PowderBlue
        Button_Documentos.ForeColor = System.Drawing.Color.Black

        'BOTON FOTOS
        Button_Fotos.Appearance.BackColor = System.Drawing.Color.White
        Button_Fotos.Appearance.BackColor2 = System.Drawing.Color.PowderBlue
        Button_Fotos.ForeColor = System.Drawing.Color.Black

        'BOTON INSTALACIONES
        Button_Instalaciones.Appearance.BackColor = System.Drawing.Color.White
        Button_Instalaciones.Appearance.BackColor2 = System.Drawing.Color.PowderBlue
        Button_Instalaciones.ForeColor = System.Drawing.Color.Black

        'BOTON PROPIETARIOS
        Button_Propietarios.Appearance.BackColor = System.Drawing.Color.White
        Button_Propietarios.Appearance.BackColor2 = System.Drawing.Color.PowderBlue
        Button_Propietarios.ForeColor = System.Drawing.Color.Black

        'BOTON SITUACION
        Button_Situacion.Appearance.BackColor = System.Drawing.Color.White
        Button_Situacion.Appearance.BackColor2 = System.Drawing.Color.PowderBlue
        Button_Situacion.ForeColor = System.Drawing.Color.Black

        'BOTON VENTAS
        Button_Venta.Appearance.BackColor = System.Drawing.Color.White
        Button_Venta.Appearance.BackColor2 = System.Drawing.Color.PowderBlue
        Button_Venta.ForeColor = System.Drawing.Color.Black

        'BOTON VIDEOS
        Button_Videos.Appearance.BackColor = System.Drawing.Color.White
        Button_Videos.Appearance.BackColor2 = System.Drawing.Color.PowderBlue
        Button_Videos.ForeColor = System.Drawing.Color.Black

        'BOTON INTERESADOS
        Button_Interesados.Appearance.BackColor = System.Drawing.Color.DarkSlateGray
        Button_Interesados.Appearance.BackColor2 = System.Drawing.Color.PowderBlue
        Button_Interesados.ForeColor = System.Drawing.Color.White

        ' Panel_Visitas is hidden along with the rest and then shown again below. This keeps the
        ' rule that exactly one panel is visible when the handler ends.
        With Me
            .Panel_Alquiler.Visible = False
            .Panel_Caracteristicas.Visible = False
            .Panel_Documentos.Visible = False
            .Panel_Fotos.Visible = False
            .Panel_Instalaciones.Visible = False
            .Panel_Propietarios.Visible = False
            .Panel_Situacion.Visible = False
            .Panel_Ventas.Visible = False
            .Panel_Videos.Visible = False
            .Panel_Visitas.Visible = False
        End With

        ' Panel_Visitas is shown and placed at X 190 and 231 below Panel1's Top, the same place
        ' used for every tab.
        Panel_Visitas.Visible = True
        Dim ubic As Point
        ubic.X = 190
        ubic.Y = 231 + Panel1.Top
        Panel_Visitas.Location = ubic

        ' Reloads the visits for this property every time the tab is opened. Visits added
        ' elsewhere since the last click appear without reopening the form.
        Carga_Visitas_Inmueble()

    End Sub


#Region "==> GENERALES"

    ''' <summary>
    ''' On hover the Save button's starting color turns Gray. MouseLeave sets it back to Black, and
    ''' the Gainsboro end color is the same in both states. The two handlers must stay paired, or
    ''' the button keeps its hover color after the pointer leaves.
    ''' </summary>
    Private Sub Button_GuardarInmueble_MouseHover(ByVal sender As Object, ByVal e As EventArgs) Handles Button_GuardarInmueble.MouseHover
        ' COLOR DEL BOTON GUARDAR INMUEBLE
        Button_GuardarInmueble.Appearance.BackColor = System.Drawing.Color.Gray
        Button_GuardarInmueble.Appearance.BackColor2 = System.Drawing.Color.Gainsboro
    End Sub

    ''' <summary>
    ''' Restores the resting Black to Gainsboro look that the hover handler replaced. This works
    ''' because the hover handler changes only the starting color.
    ''' </summary>
    Private Sub Button_GuardarInmueble_MouseLeave(ByVal sender As Object, ByVal e As EventArgs) Handles Button_GuardarInmueble.MouseLeave
        ' COLOR DEL BOTON GUARDAR INMUEBLE
        Button_GuardarInmueble.Appearance.BackColor = System.Drawing.Color.Black
        Button_GuardarInmueble.Appearance.BackColor2 = System.Drawing.Color.Gainsboro
    End Sub

    ''' <summary>
    ''' Closing goes through Me.Close, so the form's normal closing events run rather than the form
    ''' being torn down directly.
    ''' </summary>
    Private Sub Button_CerrarInmueble_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_CerrarInmueble.Click
        'CERRAR EL FORMULARIO
        Me.Close()
    End Sub

    ''' <summary>
    ''' Uses the same Gray to Gainsboro hover look as the Save button, so both action buttons react
    ''' to the pointer in the same way.
    ''' </summary>
    Private Sub Button_CerrarInmueble_MouseHover(ByVal sender As Object, ByVal e As EventArgs) Handles Button_CerrarInmueble.MouseHover
        ' COLOR DEL BOTON CERRAR INMUEBLE
        Button_CerrarInmueble.Appearance.BackColor = System.Drawing.Color.Gray
        Button_CerrarInmueble.Appearance.BackColor2 = System.Drawing.Color.Gainsboro
    End Sub

    ''' <summary>
    ''' Sets the Close button back to Black with the Gainsboro end color, which is the resting look
    ''' shared with the Save button.
    ''' </summary>
    Private Sub Button_CerrarInmueble_MouseLeave(ByVal sender As Object, ByVal e As EventArgs) Handles Button_CerrarInmueble.MouseLeave
        ' COLOR DEL BOTON CERRAR INMUEBLE
        Button_CerrarInmueble.Appearance.BackColor = System.Drawing.Color.Black
        Button_CerrarInmueble.Appearance.BackColor2 = System.Drawing.Color.Gainsboro
    End Sub
#End Region

End Class
