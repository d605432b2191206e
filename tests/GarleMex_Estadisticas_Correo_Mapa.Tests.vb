' Part 002 (GarleMex): the statistics of sales and rentals (Gestion_estadisticas and its report),
' the e-mail sent from the user's account (EnviarEmail) and the location map (Mapa_WebSituacion).
Imports System.IO
Imports GarleMex
Imports GarleMex.Modulo_Herramientas
Imports GarleMex.Modulo_Inmuebles
Imports G2 = GarleMex.Modulo_Variables_Globales

''' <summary>
''' Tests the statistics form, the e-mail form and the map form. The statistics tests write six
''' property records: this year's two sales and one rental, last year's rental, a property still on
''' sale, and a deleted sale. They read the summary grid through Filas, where only this year's three
''' operations should count. The e-mail test sends through a local server and then searches its
''' mailbox folder, and the map test reads the page the form writes.
''' </summary>
Public Class GarleMex_Estadisticas_Correo_Mapa
    Implements IDisposable

    Public Sub Dispose() Implements IDisposable.Dispose
        Cerrar_Formularios(GetType(Menu_Principal))
    End Sub

    ' This year's sales and rentals, one of last year, a property on sale and a deleted one.
    Private Function Estadisticas(carpeta As String) As Gestion_estadisticas
        Carpeta_de_Prueba(carpeta)
        ' Dates are built from the current year, so the "this year" rows stay this year whenever
        ' the test runs.
        Dim Año = Now.Year.ToString
        Dim Inmuebles = {New Estructura_Inmueble01 With {.Situación_del_Inmueble = "Vendido", .Tipo_Inmueble = "Piso", .Ventas_Fecha_de_Venta = "10/03/" & Año, .Ventas_Precio_Venta = "150.000"},
                         New Estructura_Inmueble01 With {.Situación_del_Inmueble = "Vendido", .Tipo_Inmueble = "Casa Rural", .Ventas_Fecha_de_Venta = "20/03/" & Año, .Ventas_Precio_Venta = "90000"},
                         New Estructura_Inmueble01 With {.Situación_del_Inmueble = "Alquilado", .Tipo_Inmueble = "Piso", .Alquiler_Fecha_Contrado_Desde = "01/05/" & Año, .Alquiler_Importe_General = "650"},
                         New Estructura_Inmueble01 With {.Situación_del_Inmueble = "Alquilado", .Tipo_Inmueble = "Piso", .Alquiler_Fecha_Contrado_Desde = "01/05/" & (Now.Year - 1), .Alquiler_Importe_General = "700"},
                         New Estructura_Inmueble01 With {.Situación_del_Inmueble = "Venta", .Tipo_Inmueble = "Piso", .Ventas_Fecha_de_Venta = "01/02/" & Año},
                         New Estructura_Inmueble01 With {.Situación_del_Inmueble = "Vendido", .Tipo_Inmueble = "Piso", .Ventas_Fecha_de_Venta = "01/02/" & Año, .BORRADO = G2.BORRADO_SI}}
        Escribir_Registros("Inmuebles01.dat", 1, Inmuebles)
        Dim E As New Gestion_estadisticas
        E.Show()
        Return E
    End Function

    Private Shared Function Filas(E As Gestion_estadisticas) As String
        ' Each summary row becomes "column0=column1", for example Ventas=2, joined with "; ", so a
        ' whole table compares as one string.
        Return String.Join("; ", CType(E.gridResumen.DataSource, DataTable).Rows.Cast(Of DataRow).Select(Function(r) r(0) & "=" & r(1)))
    End Function

    <Fact>
    Public Sub Las_operaciones_del_año_se_cuentan_se_imprimen_y_se_ven_en_el_informe()
        Dim E = Estadisticas("002_estadisticas")
        ' The report button stays disabled until an analysis has run.
        Assert.False(E.Button_VerInforme.Enabled)
        Pulsar(E.Button_Ejecutar_Analisis)
        ' The deleted sale and the one still on sale are left out, giving two sales; last year's
        ' rental is left out, giving one rental.
        Assert.Equal("Ventas=2; Alquileres=1", Filas(E))
        ' The chart is a non-public property read by reflection; held as Object, its Series and
        ' Points are bound late, and it has one point per summary row.
        Dim Grafico As Object = E.GetType().GetProperty("grafico", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(E)
        Assert.Equal(2, Grafico.Series(0).Points.Count)

        Pulsar(E.Button_VerInforme)
        Dim Visor = Application.OpenForms.OfType(Of frmVisorInformes)().Single()
        Assert.Equal(2, CType(Visor.CrystalReportViewer_VisorInformes.ReportSource, DataTable).Rows.Count)

        ' Impresas is counted before printing so the wait can see one more job; 20000 is passed as
        ' Esperar's limit.
        Dim Antes = Impresas()
        Pulsar(E.Button_ImpGrafico)
        Assert.True(Esperar(Function() Impresas() > Antes, 20000))
    End Sub

    ' By property type the amounts of the sales only are summed; by date the months are counted.
    <Fact>
    Public Sub Los_importes_se_agrupan_por_tipo_y_las_operaciones_por_mes()
        Dim E = Estadisticas("002_estadisticas_grupos")
        Pulsar(E.PictureBox_estadistica_inmueble)
        ' The Inmportes text with type Ventas sums sale prices per property type, so Piso gives
        ' 150.000 and Casa Rural gives 90000 formatted as 90.000.
        E.Combo_Tipo_Estadistica.Text = "Inmportes"
        E.ComboBox_tipo_de_Operacion.Text = "Ventas"
        Pulsar(E.Button_Ejecutar_Analisis)
        ' Replace turns commas into dots, so the sums compare the same whatever thousands
        ' separator the culture uses.
        Assert.Equal("Piso=150.000; Casa Rural=90.000", Filas(E).Replace(",", "."))

        Pulsar(E.PictureBox_estadistica_fecha)
        Pulsar(E.Button_Ejecutar_Analisis)
        ' By date the months are counted: the two March sales and this year's May rental, while
        ' the February rows are the one on sale and the deleted one.
        Assert.Equal("Marzo=2; Mayo=1", Filas(E))
    End Sub

    <Fact>
    Public Sub El_email_sale_de_la_cuenta_del_usuario_hacia_el_servidor()
        Carpeta_de_Prueba("002_email")
        G2.Nombre_Usuario = "ana02"
        Escribir_Registros("ConfiguracionEmailsana02.dat", 1, New Estructura_ConfiguracionEMail With {.Dominio = "localhost", .Cuenta = "agencia@casas-sol.example", .Usr = "agencia", .Psw = "clave"})
        Dim Buzon = Path.Combine(Raiz, "run", "correo", "new")
        ' A fresh GUID in the subject lets Single pick this test's message from among any other
        ' files in the mailbox folder.
        Dim Asunto = "Visita " & Guid.NewGuid().ToString()
        Dim Correo As New EnviarEmail
        Correo.Show()
        ' The account combo is filled from the configuration file named after the user, written
        ' above.
        Assert.Equal("agencia@casas-sol.example", Correo.ComboBoxEdit1.Text)
        Correo.TextBox2.Text = "ana.ruiz@correo.example"
        Correo.TextBox3.Text = Asunto
        Correo.TextBox4.Text = "La visita es el lunes."
        Using D As New Dialogos()
            Pulsar(Correo.Button_GuardaDatosInmobiliaria)
            ' Dialogos collects the message boxes, and exactly one, the sent confirmation, must
            ' appear.
            Assert.Equal({"El Email se ha enviado"}, D.Mensajes)
        End Using
        Dim Recibido = Directory.GetFiles(Buzon).Select(Function(f) File.ReadAllText(f)).Single(Function(t) t.Contains(Asunto))
        Assert.Contains("From: agencia@casas-sol.example", Recibido)
        Assert.Contains("To: ana.ruiz@correo.example", Recibido)
    End Sub

    <Fact>
    Public Sub El_mapa_escribe_la_pagina_de_la_direccion()
        Carpeta_de_Prueba("002_mapa")
        Dim Mapa As New Mapa_WebSituacion With {.Datos_Dirección = "Calle Mayor 5, Madrid, Spain"}
        Mapa.Show()
        ' The form writes the page as a file, so the test waits for it before reading.
        Assert.True(Esperar(Function() File.Exists("C:\LorleTorCloud\googlemaps.html")))
        Dim Pagina = File.ReadAllText("C:\LorleTorCloud\googlemaps.html")
        Assert.Equal(5000, Pagina.Length)
        Assert.Contains("<input id=""address"" type=""textbox"" value=""Calle Mayor 5, Madrid, Spain""", Pagina)
        Assert.Contains("codeAddress()", Pagina)
    End Sub

End Class
