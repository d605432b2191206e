' Shows a given address on a Google map inside the form's WebBrowser. Once the caller sets
' Datos_Dirección, Timer1 writes a one-page HTML map with a search box to googlemaps.html in
' RUTA_LOCAL and navigates to it. When the page first finishes loading, Timer_Web fills the box
' with the address and clicks the search button, which geocodes it, recentres the map and adds a
' marker. Primera_vez limits that automatic search to one run.
Imports System.IO

Public Class Mapa_WebSituacion

    ''' <summary>
    ''' Set from outside the form after it opens; Timer1 keeps ticking without effect while this is
    ''' empty.
    ''' </summary>
    Public Datos_Dirección As String = ""
    Dim Primera_vez As Boolean = True

    Private Sub Mapa_WebSituacion_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Loading only starts polling; the page cannot be built until an address is known.
        Timer1.Enabled = True
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        If Datos_Dirección = "" Then
            Exit Sub
        End If
        ' Stopped before any work, so the file is written and navigated to once per form.
        Timer1.Enabled = False
        ' From here on a failing statement is skipped and the next one runs, so a failed delete or
        ' write does not stop navigation.
        On Error Resume Next
        If File.Exists(RUTA_LOCAL & "\googlemaps.html") = True Then
            File.Delete(RUTA_LOCAL & "\googlemaps.html")
        End If
        Dim A_escribir As String = ""
        A_escribir = A_escribir & "<!DOCTYPE html>"
        A_escribir = A_escribir & "<html>"
        A_escribir = A_escribir & "   <head>"
        A_escribir = A_escribir & "       <meta name=""viewport"" content=""initial-scale=1.0, user-scalable=no"" />"
        A_escribir = A_escribir & "       <style type=""text/css"">"
        A_escribir = A_escribir & "           html { height: 100% }"
        A_escribir = A_escribir & "           body { height: 100%; margin: 0px; padding: 0px }"
        A_escribir = A_escribir & "           #map_canvas { height: 100% }"
        A_escribir = A_escribir & "       </style>"
        A_escribir = A_escribir & "       <script type=""text/javascript"""
        A_escribir = A_escribir & "           src=""https://maps.google.com/maps/api/js?key=YOUR_GOOGLE_MAPS_API_KEY&sensor=false"">"
        A_escribir = A_escribir & "       </script>"
        A_escribir = A_escribir & "       <script type=""text/javascript"">"
        A_escribir = A_escribir & "var geocoder;"
        A_escribir = A_escribir & "var map;"
        A_escribir = A_escribir & "function initialize() {"
        A_escribir = A_escribir & "  geocoder = new google.maps.Geocoder();"
        ' Fixed starting centre, kept only until codeAddress gets a geocoding result.
        A_escribir = A_escribir & "  var latlng = new google.maps.LatLng(-34.397, 150.644);"
        A_escribir = A_escribir & "  var myOptions = {zoom: 16, center: latlng, mapTypeId: google.maps.MapTypeId.ROADMAP};"
        A_escribir = A_escribir & "  map = new google.maps.Map(document.getElementById(""map_canvas""), myOptions);"
        A_escribir = A_escribir & "  }"
        A_escribir = A_escribir & "function codeAddress() {"
        A_escribir = A_escribir & "  var address = document.getElementById(""address"").value;"
        ' On OK the map centres on the first result and a marker goes there; any other status
        ' shows an alert with that status.
        A_escribir = A_escribir & "  geocoder.geocode( { 'address': address}, function(results, status) {"
        A_escribir = A_escribir & "    if (status == google.maps.GeocoderStatus.OK) {"
        A_escribir = A_escribir & "      map.setCenter(results[0].geometry.location);"
        A_escribir = A_escribir & "      var marker = new google.maps.Marker({"
        A_escribir = A_escribir & "          map: map,"
        A_escribir = A_escribir & "position:             results [0].geometry.location"
        A_escribir = A_escribir & "      });"
        A_escribir = A_escribir & "    } else {"
        A_escribir = A_escribir & "      alert(""Geocode was not successful for the following reason: "" + status);"
        A_escribir = A_escribir & "    }"
        A_escribir = A_escribir & "  });"
        A_escribir = A_escribir & "}"
        A_escribir = A_escribir & "       </script>"
        A_escribir = A_escribir & "   </head>"
        A_escribir = A_escribir & "   <body onload=""initialize()"">"
        Dim cuantos As Integer
        Dim a_buscar As String = ""
        Dim registro_largo As B_Googel
        a_buscar = ""
        A_escribir = A_escribir & "<div>"
        ' The address is HTML-encoded so quotes or angle brackets in it cannot end the value
        ' attribute early.
        A_escribir = A_escribir & "<input id=""address"" type=""textbox"" value=""" & System.Net.WebUtility.HtmlEncode(Datos_Dirección) & """ style=""width:410px; height:20px; position: absolute; left: 0px; top: 0px;"">"
        ' Timer_Web finds this button by the id Boton1 and clicks it.
        A_escribir = A_escribir & "<input id=""Boton1""type=""button"" value=""Localizar"" onclick=""codeAddress()"" style=""width:115px; height:20px; position: relative; left: 410px; top: 0px;"">"
        A_escribir = A_escribir & "</div>"
        A_escribir = A_escribir & "       <div id=""map_canvas"" style=""width:100%; height:100%""></div>"
        A_escribir = A_escribir & "   </body>"
        A_escribir = A_escribir & "</html>"
        registro_largo = New B_Googel
        ' Padded to 5000 characters to match the record length in FileOpen, so the page fits one
        ' random-access record written at position 1.
        registro_largo.Todo = A_escribir.PadRight(5000, " "c)
        cuantos = FreeFile()
        ' Closing the number just returned by FreeFile ensures it is not left open before FileOpen
        ' reuses it.
        FileClose(cuantos)
        FileOpen(cuantos, RUTA_LOCAL & "\googlemaps.html", OpenMode.Random, OpenAccess.ReadWrite, OpenShare.Shared, 5000)
        FilePut(cuantos, registro_largo, 1)
        FileClose(cuantos)

        WebBrowser1.Navigate(RUTA_LOCAL & "\googlemaps.html")

    End Sub

    ''' <summary>
    ''' Subsequent loads are ignored once Primera_vez is cleared; the first load hands the automatic
    ''' search to Timer_Web and shows a wait cursor until it runs.
    ''' </summary>
    Private Sub WebBrowser1_DocumentCompleted(ByVal sender As Object, ByVal e As System.Windows.Forms.WebBrowserDocumentCompletedEventArgs) Handles WebBrowser1.DocumentCompleted
        If Primera_vez = True Then
            Me.Cursor = Cursors.WaitCursor
            Timer_Web.Enabled = True
        End If
    End Sub

    Private Sub Timer_Web_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer_Web.Tick
        If Primera_vez = True Then
            ' Cleared before acting so a later tick or load cannot repeat the search.
            Primera_vez = False
            ' The raw address is set through the DOM, so no encoding is needed here.
            WebBrowser1.Document.GetElementById("address").SetAttribute("value", Datos_Dirección)
            WebBrowser1.Document.GetElementById("Boton1").InvokeMember("Click")
            Timer_Web.Enabled = False
            Me.Cursor = Cursors.Default
        End If
    End Sub
End Class
