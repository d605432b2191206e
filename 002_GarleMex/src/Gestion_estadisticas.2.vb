' Loads the statistics form: if a logo file exists at a fixed local path, it is shown in the
' client logo box, then the combos are filled and set to default filters (operation count, all
' property types, all months, all operation types, current year). The operation, date and property
' icons are set, the option is set to 1, and the print and report buttons start disabled.
Imports GarleMex.SqlHelper
Imports System.Data.SqlClient
Imports System.Windows.Forms.DataVisualization.Charting
Imports System.Drawing.Drawing2D
Imports System.IO
Imports Rebex
Imports Rebex.Net
Imports Rebex.Ftp
Imports Rebex.Zip
Imports Rebex.Mime.Headers
Imports PdfSharp
Imports PdfSharp.Pdf
Imports PdfSharp.Drawing

Partial Public Class Gestion_estadisticas
    Inherits System.Windows.Forms.Form

    Private Sub Gestion_estadisticas_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If System.IO.File.Exists("C:\LorleTorCloud\LOGOTIPO.JPG") Then
            Dim fs As New System.IO.FileStream("C:\LorleTorCloud\LOGOTIPO.JPG", System.IO.FileMode.Open, System.IO.FileAccess.Read)
            Using Imagen_Leida As Image = Image.FromStream(fs)
                ' The Bitmap copy lets the file stream close afterwards, since an Image read from
                ' a stream needs that stream kept open.
                Picture_LogoCliente.Image = New Bitmap(Imagen_Leida)
            End Using
            fs.Close()
        End If

        cargarCombos()
        Combo_Tipo_Estadistica.Text = "Número de Operaciones"
        ComboBox_tipo_Inmueble.Text = "Todos"
        ComboBox_Meses.Text = "Todos"
        ComboBox_tipo_de_Operacion.Text = "Todos"
        ComboBox_tipo_de_Operacion.Enabled = False
        ComboBox_años.Text = Now.Year.ToString
        PictureBox_estadistica_operacion.BackgroundImage = My.Resources.trato
        PictureBox_estadistica_fecha.BackgroundImage = My.Resources.calDes
        PictureBox_estadistica_inmueble.BackgroundImage = My.Resources.casaDes
        opcionEstadistica = 1
        Me.Button_ImpGrafico.Enabled = False
        Me.Button_VerInforme.Enabled = False

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Bar draws the first series as horizontal bars.
        grafico.Series(0).ChartType = DataVisualization.Charting.SeriesChartType.Bar
    End Sub


End Class
