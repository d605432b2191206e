' Switches the property form between its sections: each selection-button click highlights that
' button, resets the others, hides every section panel, then shows and places the matching panel.
' Each handler sets the full appearance from scratch, so the result never depends on which section
' was active before. A new button or panel has to be added to every handler's reset lists, or it
' would keep its old highlight or stay visible alongside the new one. The location handler also
' writes an HTML map page to a file under RUTA_LOCAL and loads it into WebBrowser1.
Partial Public Class Ficha_Inmueble
    Inherits System.Windows.Forms.Form

#Region "Documentos_Clasificador"

#End Region

#Region "Botones_Seleccion"

    ''' <summary>
    ''' Shows the photos section. The same three steps run in every handler of this region: restyle
    ''' all ten selection buttons, hide all ten panels, then show and place the chosen panel.
    ''' </summary>
    Private Sub Button_Fotos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Fotos.Click
        ' The active button gets a DarkSlateGray start colour and white text. Every other button
        ' goes back to White with black text. All buttons keep PowderBlue as the second gradient
        ' colour, so only the start colour and the text colour mark the selection.
        With Me
            .Button_Alquiler.Appearance.BackColor = Color.White
            .Button_Alquiler.Appearance.BackColor2 = Color.PowderBlue
            .Button_Alquiler.ForeColor = Color.Black
            .Button_Caracteresticas.Appearance.BackColor = Color.White
            .Button_Caracteresticas.Appearance.BackColor2 = Color.PowderBlue
            .Button_Caracteresticas.ForeColor = Color.Black
            .Button_Documentos.Appearance.BackColor = Color.White
            .Button_Documentos.Appearance.BackColor2 = Color.PowderBlue
            .Button_Documentos.ForeColor = Color.Black
            .Button_Fotos.Appearance.BackColor = Color.DarkSlateGray
            .Button_Fotos.Appearance.BackColor2 = Color.PowderBlue
            .Button_Fotos.ForeColor = Color.White
            .Button_Instalaciones.Appearance.BackColor = Color.White
            .Button_Instalaciones.Appearance.BackColor2 = Color.PowderBlue
            .Button_Instalaciones.ForeColor = Color.Black
            .Button_Propietarios.Appearance.BackColor = Color.White
            .Button_Propietarios.Appearance.BackColor2 = Color.PowderBlue
            .Button_Propietarios.ForeColor = Color.Black
            .Button_Situacion.Appearance.BackColor = Color.White
            .Button_Situacion.Appearance.BackColor2 = Color.PowderBlue
            .Button_Situacion.ForeColor = Color.Black
            .Button_Venta.Appearance.BackColor = Color.White
            .Button_Venta.Appearance.BackColor2 = Color.PowderBlue
            .Button_Venta.ForeColor = Color.Black
            .Button_Videos.Appearance.BackColor = Color.White
            .Button_Videos.Appearance.BackColor2 = Color.PowderBlue
            .Button_Videos.ForeColor = Color.Black
            .Button_Interesados.Appearance.BackColor = Color.White
            .Button_Interesados.Appearance.BackColor2 = Color.PowderBlue
            .Button_Interesados.ForeColor = Color.Black
        End With

        ' Every panel is hidden first, the target panel included. This means only one panel can be
        ' visible once the handler ends, whatever was open before.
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

        Dim p As Point

        ' Visible is set to True only after the hide block. Moving this line above that block
        ' would leave no panel shown.
        Panel_Fotos.Visible = True

        ' The panel's top is measured from Panel1's current top, so the sections move with Panel1.
        ' For example, with Panel1.Top at 40 the panel lands at (190, 271). X is a fixed 190
        ' pixels.
        p.X = 190
        p.Y = 231 + Panel1.Top

        Panel_Fotos.Location = p

    End Sub

    ''' <summary>
    ''' Shows the characteristics section, using the same highlight, hide and place steps as the
    ''' photos handler.
    ''' </summary>
    Private Sub Button_Caracteresticas_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Caracteresticas.Click
        With Me
            .Button_Alquiler.Appearance.BackColor = Color.White
            .Button_Alquiler.Appearance.BackColor2 = Color.PowderBlue
            .Button_Alquiler.ForeColor = Color.Black
            .Button_Caracteresticas.Appearance.BackColor = Color.DarkSlateGray
            .Button_Caracteresticas.Appearance.BackColor2 = Color.PowderBlue
            .Button_Caracteresticas.ForeColor = Color.White
            .Button_Documentos.Appearance.BackColor = Color.White
            .Button_Documentos.Appearance.BackColor2 = Color.PowderBlue
            .Button_Documentos.ForeColor = Color.Black
            .Button_Fotos.Appearance.BackColor = Color.White
            .Button_Fotos.Appearance.BackColor2 = Color.PowderBlue
            .Button_Fotos.ForeColor = Color.Black
            .Button_Instalaciones.Appearance.BackColor = Color.White
            .Button_Instalaciones.Appearance.BackColor2 = Color.PowderBlue
            .Button_Instalaciones.ForeColor = Color.Black
            .Button_Propietarios.Appearance.BackColor = Color.White
            .Button_Propietarios.Appearance.BackColor2 = Color.PowderBlue
            .Button_Propietarios.ForeColor = Color.Black
            .Button_Situacion.Appearance.BackColor = Color.White
            .Button_Situacion.Appearance.BackColor2 = Color.PowderBlue
            .Button_Situacion.ForeColor = Color.Black
            .Button_Venta.Appearance.BackColor = Color.White
            .Button_Venta.Appearance.BackColor2 = Color.PowderBlue
            .Button_Venta.ForeColor = Color.Black
            .Button_Videos.Appearance.BackColor = Color.White
            .Button_Videos.Appearance.BackColor2 = Color.PowderBlue
            .Button_Videos.ForeColor = Color.Black
            .Button_Interesados.Appearance.BackColor = Color.White
            .Button_Interesados.Appearance.BackColor2 = Color.PowderBlue
            .Button_Interesados.ForeColor = Color.Black
        End With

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

        Dim p As Point

        Panel_Caracteristicas.Visible = True

        p.X = 190
        p.Y = 231 + Panel1.Top

        Panel_Caracteristicas.Location = p

    End Sub

    ''' <summary>
    ''' Shows the location section and then regenerates the map page on disk before loading it into
    ''' WebBrowser1. A fresh page is written on every click.
    ''' </summary>
    Private Sub Button_Situacion_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Situacion.Click
        With Me
            .Button_Alquiler.Appearance.BackColor = Color.White
            .Button_Alquiler.Appearance.BackColor2 = Color.PowderBlue
            .Button_Alquiler.ForeColor = Color.Black
            .Button_Caracteresticas.Appearance.BackColor = Color.White
            .Button_Caracteresticas.Appearance.BackColor2 = Color.PowderBlue
            .Button_Caracteresticas.ForeColor = Color.Black
            .Button_Documentos.Appearance.BackColor = Color.White
            .Button_Documentos.Appearance.BackColor2 = Color.PowderBlue
            .Button_Documentos.ForeColor = Color.Black
            .Button_Fotos.Appearance.BackColor = Color.White
            .Button_Fotos.Appearance.BackColor2 = Color.PowderBlue
            .Button_Fotos.ForeColor = Color.Black
            .Button_Instalaciones.Appearance.BackColor = Color.White
            .Button_Instalaciones.Appearance.BackColor2 = Color.PowderBlue
            .Button_Instalaciones.ForeColor = Color.Black
            .Button_Propietarios.Appearance.BackColor = Color.White
            .Button_Propietarios.Appearance.BackColor2 = Color.PowderBlue
            .Button_Propietarios.ForeColor = Color.Black
            .Button_Situacion.Appearance.BackColor = Color.DarkSlateGray
            .Button_Situacion.Appearance.BackColor2 = Color.PowderBlue
            .Button_Situacion.ForeColor = Color.White
            .Button_Venta.Appearance.BackColor = Color.White
            .Button_Venta.Appearance.BackColor2 = Color.PowderBlue
            .Button_Venta.ForeColor = Color.Black
            .Button_Videos.Appearance.BackColor = Color.White
            .Button_Videos.Appearance.BackColor2 = Color.PowderBlue
            .Button_Videos.ForeColor = Color.Black
            .Button_Interesados.Appearance.BackColor = Color.White
            .Button_Interesados.Appearance.BackColor2 = Color.PowderBlue
            .Button_Interesados.ForeColor = Color.Black
        End With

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

        Dim p As Point

        Panel_Situacion.Visible = True

        p.X = 190
        p.Y = 231 + Panel1.Top

        ' The panel is shown and placed before any file work. A failure while writing the page
        ' therefore still leaves the section visible.
        Panel_Situacion.Location = p

        ' From here to the end of the handler, any error in deleting, writing or navigating is
        ' passed over and execution moves on to the next statement, with no message to the user.
        On Error Resume Next

        ' The old page is removed before a new one is written. Random-mode output writes into the
        ' existing file, so a previous file longer than the new record could otherwise keep
        ' trailing bytes after it.
        If IO.File.Exists(RUTA_LOCAL & "\googlemaps.html") = True Then
            IO.File.Delete(RUTA_LOCAL & "\googlemaps.html")
        End If

        ' The page is built as one string with no line breaks. The script still parses because
        ' each JavaScript statement ends with a semicolon or brace. Any new script line added here
        ' needs the same terminators.
        Dim Texto As String = ""

        Texto = Texto & "<!DOCTYPE html>"
        Texto = Texto & "<html>"
        Texto = Texto & "   <head>"
        Texto = Texto & "       <meta name=""viewport"" content=""initial-scale=1.0, user-scalable=no"" />"
        Texto = Texto & "       <style type=""text/css"">"
        Texto = Texto & "           html { height: 100% }"
        Texto = Texto & "           body { height: 100%; margin: 0px; padding: 0px }"
        Texto = Texto & "           #map_canvas { height: 100% }"
        Texto = Texto & "       </style>"
        Texto = Texto & "       <script type=""text/javascript"""
        Texto = Texto & "           src=""https://maps.google.com/maps/api/js?key=YOUR_GOOGLE_MAPS_API_KEY&sensor=false"">"
        Texto = Texto & "       </script>"
        Texto = Texto & "       <script type=""text/javascript"">"
        Texto = Texto & "var geocoder;"
        Texto = Texto & "var map;"
        ' initialize runs on body load. It creates the geocoder and a zoom-16 road map centred on
        ' a fixed coordinate pair, drawn in the map_canvas div. Both are kept in page-level
        ' variables so that codeAddress can use them later.
        Texto = Texto & "function initialize() {"
        Texto = Texto & "  geocoder = new google.maps.Geocoder();"
        Texto = Texto & "  var latlng = new google.maps.LatLng(-34.397, 150.644);"
        Texto = Texto & "  var myOptions = {zoom: 16, center: latlng, mapTypeId: google.maps.MapTypeId.ROADMAP};"
        Texto = Texto & "  map = new google.maps.Map(document.getElementById(""map_canvas""), myOptions);"
        Texto = Texto & "  }"
        ' codeAddress reads the text in the address box and geocodes it. On success it centres the
        ' map on the first result and drops a marker there. On any other status it shows an alert
        ' that includes the status code.
        Texto = Texto & "function codeAddress() {"
        Texto = Texto & "  var address = document.getElementById(""address"").value;"
        Texto = Texto & "  geocoder.geocode( { 'address': address}, function(results, status) {"
        Texto = Texto & "    if (status == google.maps.GeocoderStatus.OK) {"
        Texto = Texto & "      map.setCenter(results[0].geometry.location);"
        Texto = Texto & "      var marker = new google.maps.Marker({"
        Texto = Texto & "          map: map,"
        Texto = Texto & "position:             results [0].geometry.location"
        Texto = Texto & "      });"
        Texto = Texto & "    } else {"
        Texto = Texto & "      alert(""Geocode was not successful for the following reason: "" + status);"
        Texto = Texto & "    }"
        Texto = Texto & "  });"
        Texto = Texto & "}"
        Texto = Texto & "       </script>"
        Texto = Texto & "   </head>"
        ' The onload attribute ties the map setup to the page load. Without it, geocoder and map
        ' stay undefined and clicking Localizar would fail in the browser.
        Texto = Texto & "   <body onload=""initialize()"">"

        Dim Strin_Direcion_General As String = ""

        Strin_Direcion_General = ""

        Texto = Texto & "<div>"
        ' The address box is pre-filled from Strin_Direcion_General and sits absolutely at the
        ' top-left corner. The Localizar button is offset 410 pixels to the right, matching the
        ' box width, so the two sit side by side above the map.
        Texto = Texto & "<input id=""address"" type=""textbox"" value=""" & Strin_Direcion_General & """ style=""width:410px; height:20px; position: absolute; left: 0px; top: 0px;"">"
        Texto = Texto & "<input id=""Boton1""type=""button"" value=""Localizar"" onclick=""codeAddress()"" style=""width:115px; height:20px; position: relative; left: 410px; top: 0px;"">"
        Texto = Texto & "</div>"
        Texto = Texto & "       <div id=""map_canvas"" style=""width:100%; height:100%""></div>"
        Texto = Texto & "   </body>"
        Texto = Texto & "</html>"

        ' Clears the shared Primera_VisualMapaWeb flag each time the page is rebuilt. Other
        ' members of the form read it.
        Primera_VisualMapaWeb = False

        Dim Temporal_2 As B_Googel

        ' The page text is padded with spaces to 5000 characters so that it fills the single
        ' fixed-length record written below. The record length passed to FileOpen must stay equal
        ' to this pad width.
        Temporal_2.Todo = Texto.PadRight(5000, " ")

        ' FreeFile returns an unused file number. The immediate FileClose makes sure nothing is
        ' open on that number before FileOpen uses it.
        Dim Fichero_2 As Integer = FreeFile()
        FileClose(Fichero_2)
        ' The file is opened in Random mode with a 5000-byte record length and shared read/write
        ' access. This allows the whole structure to be written as record 1 in one FilePut call.
        FileOpen(Fichero_2, RUTA_LOCAL & "\googlemaps.html", OpenMode.Random, OpenAccess.ReadWrite, OpenShare.Shared, 5000)
        FilePut(Fichero_2, Temporal_2, 1)
        ' The file is closed before Navigate so that all the data is written out before the
        ' browser control reads it.
        FileClose(Fichero_2)
        ' WebBrowser1 loads the page from the local path. Its onload event then builds the map,
        ' and the user enters an address and clicks Localizar to position it.
        WebBrowser1.Navigate(RUTA_LOCAL & "\googlemaps.html")

    End Sub

    ''' <summary>
    ''' Shows the installations section, using the same highlight, hide and place steps as the
    ''' photos handler.
    ''' </summary>
    Private Sub Button_Instalaciones_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Instalaciones.Click
        With Me
            .Button_Alquiler.Appearance.BackColor = Color.White
            .Button_Alquiler.Appearance.BackColor2 = Color.PowderBlue
            .Button_Alquiler.ForeColor = Color.Black
            .Button_Caracteresticas.Appearance.BackColor = Color.White
            .Button_Caracteresticas.Appearance.BackColor2 = Color.PowderBlue
            .Button_Caracteresticas.ForeColor = Color.Black
            .Button_Documentos.Appearance.BackColor = Color.White
            .Button_Documentos.Appearance.BackColor2 = Color.PowderBlue
            .Button_Documentos.ForeColor = Color.Black
            .Button_Fotos.Appearance.BackColor = Color.White
            .Button_Fotos.Appearance.BackColor2 = Color.PowderBlue
            .Button_Fotos.ForeColor = Color.Black
            .Button_Instalaciones.Appearance.BackColor = Color.DarkSlateGray
            .Button_Instalaciones.Appearance.BackColor2 = Color.PowderBlue
            .Button_Instalaciones.ForeColor = Color.White
            .Button_Propietarios.Appearance.BackColor = Color.White
            .Button_Propietarios.Appearance.BackColor2 = Color.PowderBlue
            .Button_Propietarios.ForeColor = Color.Black
            .Button_Situacion.Appearance.BackColor = Color.White
            .Button_Situacion.Appearance.BackColor2 = Color.PowderBlue
            .Button_Situacion.ForeColor = Color.Black
            .Button_Venta.Appearance.BackColor = Color.White
            .Button_Venta.Appearance.BackColor2 = Color.PowderBlue
            .Button_Venta.ForeColor = Color.Black
            .Button_Videos.Appearance.BackColor = Color.White
            .Button_Videos.Appearance.BackColor2 = Color.PowderBlue
            .Button_Videos.ForeColor = Color.Black
            .Button_Interesados.Appearance.BackColor = Color.White
            .Button_Interesados.Appearance.BackColor2 = Color.PowderBlue
            .Button_Interesados.ForeColor = Color.Black
        End With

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

        Dim p As Point

        Panel_Instalaciones.Visible = True

        p.X = 190
        p.Y = 231 + Panel1.Top

        Panel_Instalaciones.Location = p

    End Sub

    ''' <summary>
    ''' Shows the rental section, using the same highlight, hide and place steps as the photos
    ''' handler. Here the rental button is the one given the dark start colour and white text.
    ''' </summary>
    Private Sub Button_Alquiler_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Alquiler.Click
        With Me
            .Button_Alquiler.Appearance.BackColor = Color.DarkSlateGray
            .Button_Alquiler.Appearance.BackColor2 = Color.PowderBlue
            .Button_Alquiler.ForeColor = Color.White
            .Button_Caracteresticas.Appearance.BackColor = Color.White
            .Button_Caracteresticas.Appearance.BackColor2 = Color.PowderBlue
            .Button_Caracteresticas.ForeColor = Color.Black
            .Button_Documentos.Appearance.BackColor = Color.White
            .Button_Documentos.Appearance.BackColor2 = Color.PowderBlue
            .Button_Documentos.ForeColor = Color.Black
            .Button_Fotos.Appearance.BackColor = Color.White
            .Button_Fotos.Appearance.BackColor2 = Color.PowderBlue
            .Button_Fotos.ForeColor = Color.Black
            .Button_Instalaciones.Appearance.BackColor = Color.White
            .Button_Instalaciones.Appearance.BackColor2 = Color.PowderBlue
            .Button_Instalaciones.ForeColor = Color.Black
            .Button_Propietarios.Appearance.BackColor = Color.White
            .Button_Propietarios.Appearance.BackColor2 = Color.PowderBlue
            .Button_Propietarios.ForeColor = Color.Black
            .Button_Situacion.Appearance.BackColor = Color.White
            .Button_Situacion.Appearance.BackColor2 = Color.PowderBlue
            .Button_Situacion.ForeColor = Color.Black
            .Button_Venta.Appearance.BackColor = Color.White
            .Button_Venta.Appearance.BackColor2 = Color.PowderBlue
            .Button_Venta.ForeColor = Color.Black
            .Button_Videos.Appearance.BackColor = Color.White
            .Button_Videos.Appearance.BackColor2 = Color.PowderBlue
            .Button_Videos.ForeColor = Color.Black
            .Button_Interesados.Appearance.BackColor = Color.White
            .Button_Interesados.Appearance.BackColor2 = Color.PowderBlue
            .Button_Interesados.ForeColor = Color.Black
        End With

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

        Dim p As Point

        Panel_Alquiler.Visible = True

        p.X = 190
        p.Y = 231 + Panel1.Top

        Panel_Alquiler.Location = p

    End Sub

#End Region

End Class
