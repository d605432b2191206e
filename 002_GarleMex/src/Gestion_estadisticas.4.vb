' The analysis of Gestion_estadisticas, which its form names and no file held: the properties sold
' or rented in the chosen year (and month and type, where those combos take part), grouped by the
' chosen axis, counted or summed, into the summary grid, the pie chart and the report.
Partial Public Class Gestion_estadisticas
    Inherits System.Windows.Forms.Form

    Private Sub Button_Ejecutar_Analisis_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Ejecutar_Analisis.Click
        Me.Cursor = Cursors.WaitCursor
        cargaInmueblesEnMemoria()
        Dim Importes As Boolean = (Combo_Tipo_Estadistica.Text = "Inmportes")
        ' The groups in the order they first appear, with their count or sum.
        Dim Grupos As New List(Of String)
        Dim Valores As New List(Of Double)

        For Each Inmueble In If(lista_inmuebles_en_Memoria, New Estructura_Inmueble01() {})
            Dim Operacion As String
            Select Case Trim(Inmueble.Situación_del_Inmueble)
                Case "Vendido"
                    Operacion = "Ventas"
                Case "Alquilado"
                    Operacion = "Alquileres"
                Case Else
                    Continue For
            End Select
            If Inmueble.BORRADO = BORRADO_SI Then Continue For
            ' The operation's date (dd/mm/yyyy) and amount.
            Dim Fecha As String = Trim(If(Operacion = "Ventas", Inmueble.Ventas_Fecha_de_Venta, Inmueble.Alquiler_Fecha_Contrado_Desde))
            Dim Importe As String = Trim(If(Operacion = "Ventas", Inmueble.Ventas_Precio_Venta, Inmueble.Alquiler_Importe_General))
            Dim Mes As Integer = CInt(Val(Mid(Fecha, 4, 2)))
            If Mid(Fecha, 7, 4) <> ComboBox_años.Text Then Continue For
            If ComboBox_Meses.Enabled And ComboBox_Meses.Text <> "Todos" And ComboBox_Meses.Items.IndexOf(ComboBox_Meses.Text) <> Mes Then Continue For
            If ComboBox_tipo_Inmueble.Enabled And ComboBox_tipo_Inmueble.Text <> "Todos" And Trim(Inmueble.Tipo_Inmueble) <> ComboBox_tipo_Inmueble.Text Then Continue For
            If ComboBox_tipo_de_Operacion.Enabled And ComboBox_tipo_de_Operacion.Text <> "Todos" And ComboBox_tipo_de_Operacion.Text <> Operacion Then Continue For

            Dim Grupo As String
            Select Case opcionEstadistica
                Case 2
                    Grupo = Trim(Inmueble.Tipo_Inmueble)
                Case 3
                    Grupo = If(Mes >= 1 And Mes <= 12, ComboBox_Meses.Items(Mes).ToString, Fecha)
                Case Else
                    Grupo = Operacion
            End Select
            If Not Grupos.Contains(Grupo) Then
                Grupos.Add(Grupo)
                Valores.Add(0)
            End If
            ' Amounts are written the Spanish way: "150.000,50".
            Valores(Grupos.IndexOf(Grupo)) += If(Importes, Val(Importe.Replace(".", "").Replace(",", ".")), 1)
        Next

        Dim Informe As New dtsInformesEstadistica
        Dim Tabla As DataTable = If(Importes, CType(Informe.tablaImportesOP, DataTable), Informe.tablaNumeroOP)
        Dim Total As Double = Valores.Sum()
        grafico.Series(0).Points.Clear()
        For i As Integer = 0 To Grupos.Count - 1
            Tabla.Rows.Add(Grupos(i), Valores(i).ToString("#,##0.##"), (Valores(i) * 100 / Total).ToString("0.00"))
            grafico.Series(0).Points.AddXY(Grupos(i), Valores(i))
        Next
        gridResumen.DataSource = Tabla

        frm = New frmVisorInformes
        frm.CrystalReportViewer_VisorInformes.ReportSource = Tabla
        Me.Button_ImpGrafico.Enabled = True
        Me.Button_VerInforme.Enabled = True
        Me.Cursor = Cursors.Default
    End Sub

End Class
