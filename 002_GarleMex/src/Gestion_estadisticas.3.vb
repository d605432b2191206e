' Sets up the statistics form's filter combo boxes and switches between three statistic modes.
' Each mode is chosen by clicking a picture box, which records it in opcionEstadistica, resets
' every filter, and enables only the filters that mode uses. The file also copies the property
' records from a random-access data file into lista_inmuebles_en_Memoria. It prints either the
' chart or the summary grid, and the grid's page handler keeps a static row counter so rows
' continue across pages. The filter combos reject typed keys and show a beige background while
' focused.
Imports System.Windows.Forms.DataVisualization.Charting
Imports System.Drawing.Printing
Imports System.Data.OleDb

Partial Public Class Gestion_estadisticas
    Inherits System.Windows.Forms.Form

    Private Sub cargarCombos()
        ' The item text is kept exactly as "Inmportes", so any code that compares
        ' Combo_Tipo_Estadistica.Text against it must use the same spelling.
        Combo_Tipo_Estadistica.Items.Add("Inmportes")
        Combo_Tipo_Estadistica.Items.Add("Número de Operaciones")

        ComboBox_tipo_Inmueble.Items.Add("Todos")
        ComboBox_tipo_Inmueble.Items.Add("Apartamento")
        ComboBox_tipo_Inmueble.Items.Add("Ático")
        ComboBox_tipo_Inmueble.Items.Add("Casa Individual")
        ComboBox_tipo_Inmueble.Items.Add("Casa Rural")
        ComboBox_tipo_Inmueble.Items.Add("Chalet")
        ComboBox_tipo_Inmueble.Items.Add("Chalet Adosado")
        ComboBox_tipo_Inmueble.Items.Add("Duplex")
        ComboBox_tipo_Inmueble.Items.Add("Edificio")
        ComboBox_tipo_Inmueble.Items.Add("Estudio")
        ComboBox_tipo_Inmueble.Items.Add("Finca Rústica")
        ComboBox_tipo_Inmueble.Items.Add("Finca Urbana")
        ComboBox_tipo_Inmueble.Items.Add("Garaje")
        ComboBox_tipo_Inmueble.Items.Add("Local")
        ComboBox_tipo_Inmueble.Items.Add("Mansión/Palacio")
        ComboBox_tipo_Inmueble.Items.Add("Nave Industrial")
        ComboBox_tipo_Inmueble.Items.Add("Otros")
        ComboBox_tipo_Inmueble.Items.Add("Piso")

        ComboBox_Meses.Items.Add("Todos")
        ComboBox_Meses.Items.Add("Enero")
        ComboBox_Meses.Items.Add("Febrero")
        ComboBox_Meses.Items.Add("Marzo")
        ComboBox_Meses.Items.Add("Abril")
        ComboBox_Meses.Items.Add("Mayo")
        ComboBox_Meses.Items.Add("Junio")
        ComboBox_Meses.Items.Add("Julio")
        ComboBox_Meses.Items.Add("Agosto")
        ComboBox_Meses.Items.Add("Septiembre")
        ComboBox_Meses.Items.Add("Octubre")
        ComboBox_Meses.Items.Add("Noviembre")
        ComboBox_Meses.Items.Add("Diciembre")

        ' Counts down from the current year, so the list is newest first with 11 entries. For
        ' example, if the current year is Y, the items run Y, Y-1 … Y-10. They are added as
        ' Integers, while the handlers set Text with Now.Year.ToString.
        For año As Integer = Now.Year To Now.Year - 10 Step -1
            ComboBox_años.Items.Add(año)
        Next


        ComboBox_tipo_de_Operacion.Items.Add("Todos")
        ComboBox_tipo_de_Operacion.Items.Add("Ventas")
        ComboBox_tipo_de_Operacion.Items.Add("Alquileres")
    End Sub


    ''' <summary>
    ''' The three picture boxes act as buttons, so each one shows a hand cursor on enter and
    ''' restores the arrow on leave.
    ''' </summary>
    Private Sub PictureBox_estadistica_operacion_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox_estadistica_operacion.MouseEnter
        Me.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox_estadistica_operacion_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox_estadistica_operacion.MouseLeave
        Me.Cursor = Cursors.Arrow
    End Sub

    Private Sub PictureBox_estadistica_inmueble_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox_estadistica_inmueble.MouseEnter
        Me.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox_estadistica_inmueble_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox_estadistica_inmueble.MouseLeave
        Me.Cursor = Cursors.Arrow
    End Sub

    Private Sub PictureBox_estadistica_fecha_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox_estadistica_fecha.MouseEnter
        Me.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox_estadistica_fecha_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox_estadistica_fecha.MouseLeave
        Me.Cursor = Cursors.Arrow
    End Sub

    Private Sub PictureBox_estadistica_operacion_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox_estadistica_operacion.Click
        opcionEstadistica = 1
        Combo_Tipo_Estadistica.Text = "Número de Operaciones"
        ComboBox_tipo_Inmueble.Text = "Todos"
        ComboBox_Meses.Text = "Todos"
        ComboBox_tipo_de_Operacion.Text = "Todos"
        ComboBox_tipo_de_Operacion.Enabled = False
        ComboBox_años.Text = Now.Year.ToString
        ComboBox_años.Text = Now.Year.ToString

        ComboBox_Meses.Enabled = True
        ComboBox_años.Enabled = True
        ComboBox_tipo_Inmueble.Enabled = True


        ' The active mode gets its normal image and the other two get their "Des" images. Each of
        ' the three click handlers assigns all three images, so no stale highlight remains.
        PictureBox_estadistica_operacion.BackgroundImage = My.Resources.trato
        PictureBox_estadistica_fecha.BackgroundImage = My.Resources.calDes
        PictureBox_estadistica_inmueble.BackgroundImage = My.Resources.casaDes

    End Sub

    Private Sub PictureBox_estadistica_inmueble_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox_estadistica_inmueble.Click
        opcionEstadistica = 2
        Combo_Tipo_Estadistica.Text = "Número de Operaciones"
        ComboBox_tipo_Inmueble.Text = "Todos"
        ComboBox_Meses.Text = "Todos"
        ComboBox_tipo_de_Operacion.Text = "Todos"
        ComboBox_tipo_de_Operacion.Enabled = True
        ComboBox_años.Text = Now.Year.ToString

        ComboBox_Meses.Enabled = True
        ComboBox_años.Enabled = True
        ComboBox_tipo_de_Operacion.Enabled = True
        ComboBox_tipo_Inmueble.Enabled = False


        PictureBox_estadistica_operacion.BackgroundImage = My.Resources.tratoDes
        PictureBox_estadistica_fecha.BackgroundImage = My.Resources.calDes
        PictureBox_estadistica_inmueble.BackgroundImage = My.Resources.casa

    End Sub

    ''' <summary>
    ''' Mode 3 groups by date, so the month filter is disabled while the year, operation and
    ''' property filters stay enabled.
    ''' </summary>
    Private Sub PictureBox_estadistica_fecha_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox_estadistica_fecha.Click
        opcionEstadistica = 3
        Combo_Tipo_Estadistica.Text = "Número de Operaciones"
        ComboBox_tipo_Inmueble.Text = "Todos"
        ComboBox_Meses.Text = "Todos"
        ComboBox_tipo_de_Operacion.Text = "Todos"
        ComboBox_Meses.Enabled = False
        ComboBox_años.Enabled = True
        ComboBox_tipo_de_Operacion.Enabled = True
        ComboBox_tipo_Inmueble.Enabled = True
        ComboBox_años.Text = Now.Year.ToString


        PictureBox_estadistica_operacion.BackgroundImage = My.Resources.tratoDes
        PictureBox_estadistica_fecha.BackgroundImage = My.Resources.Agenda_25
        PictureBox_estadistica_inmueble.BackgroundImage = My.Resources.casaDes
    End Sub

    ''' <summary>
    ''' Reads every fixed-length record of Data\Inmuebles01.dat under Ruta into a new array. The
    ''' array replaces lista_inmuebles_en_Memoria only after all records have been read.
    ''' </summary>
    Private Sub cargaInmueblesEnMemoria()
        Dim Inmueble01 As Modulo_Inmuebles.Estructura_Inmueble01
        ' The structure starts as Nothing, and Len(Inmueble01) gives both the Random-mode record
        ' length and the divisor used to count records.
        Const INMUEBLE_NULO = Nothing
        ' Recorremos todo el archivo de Inmuebles
        Inmueble01 = INMUEBLE_NULO

        ' Debemos proceder a leer el fichero y transladarlo a un array.
        Dim numeroInmuebles As Integer ' Aqui contaremos los registros.

        Dim ficheroInmueble01 As String = Ruta & "Data\Inmuebles01.dat"
        Dim fnum As Integer

        Try
            ' FreeFile returns an unused file number, and the same number is used for the open,
            ' the reads and both close paths.
            fnum = FreeFile()
            FileClose(fnum)
            FileOpen(fnum, ficheroInmueble01, OpenMode.Random, OpenAccess.ReadWrite, OpenShare.Shared, Len(Inmueble01))

            Dim i As Double

            'contamos cuantos
            numeroInmuebles = CInt((LOF(fnum) / Len(Inmueble01)) - 1)

            ' VB array bounds are upper indices, which is why the count above subtracts one. For
            ' example, a 500-byte file with 100-byte records gives 5 records, an upper bound of 4,
            ' and slots 0–4. An empty file gives a bound of -1, an empty array, and a loop that
            ' never runs.
            Dim inmueblesLeidos(numeroInmuebles) As Modulo_Inmuebles.Estructura_Inmueble01

            For i = 1 To LOF(fnum) / Len(Inmueble01)
                ' FileGet record numbers start at 1, while the array starts at 0, so record i is
                ' stored at index i-1.
                FileGet(fnum, Inmueble01, i)
                inmueblesLeidos(CInt(i - 1)) = Inmueble01
            Next i

            lista_inmuebles_en_Memoria = inmueblesLeidos
            FileClose(fnum)
        Catch ex As Exception
            ' Closing in the Catch releases the file number when an open or a read fails. In that
            ' case the in-memory list keeps its previous value and the user sees the error text.
            FileClose(fnum)
            MsgBox("Se ha producido un error en la carga de Inmuebles. " & ex.Message, MsgBoxStyle.Critical, "Error en la carga de Inmuebles.")
        End Try

    End Sub

    ''' <summary>
    ''' This handler has no Handles clause, so it runs only if attached with AddHandler. Its body is
    ''' the same as Button_ImpGrafico_Click.
    ''' </summary>
    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)   'Dim opcionEstadistica  1=tipo de operación;  2=tipo de inmueble; 3=fechaEstadistica;
        Dim pd As New PrintDocument
        AddHandler pd.PrintPage, AddressOf pd_PrintPage
        pd.Print()

    End Sub
    ''' <summary>
    ''' Prints a single page, because HasMorePages is never set. The title is drawn at (10,10) and
    ''' the chart is rendered into a 500×500 rectangle whose top-left corner is at (150,50).
    ''' </summary>
    Private Sub pd_PrintPage(ByVal sender As Object, ByVal ev As PrintPageEventArgs)
        Dim fuente As Font = New Font("Arial", 24, FontStyle.Bold)
        Dim limitesPagina As Rectangle = New Rectangle(150, 50, 500, 500)

        ev.Graphics.DrawString("Gráfico del informe.", fuente, Brushes.Black, 10, 10)
        grafico.Printing.PrintPaint(ev.Graphics, limitesPagina)

    End Sub


    ''' <summary>
    ''' This handler also has no Handles clause. Printing through PrintDocument1 raises
    ''' PrintDocument1_PrintPage once per page.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Me.PrintDocument1.Print()


    End Sub

    Private Sub PrintDocument1_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        Dim Cell As DataGridViewCell
        Dim rcHeader As DataGridViewHeaderCell
        Dim aFont As System.Drawing.Font = New System.Drawing.Font("Arial", 10)


        Dim row As DataGridViewRow
        Dim top As Double = e.MarginBounds.Top
        Dim linesPerPage, yPos As Double
        Dim count As Integer = 0
        Dim line As String = ""
        Dim col As DataGridViewColumn
        linesPerPage = (e.MarginBounds.Height / aFont.GetHeight(e.Graphics))
        ' The header text is rebuilt on each PrintPage call, so it is repeated at the top of every
        ' page. Each column is prefixed with three tab characters.
        For Each col In gridResumen.Columns
            rcHeader = col.HeaderCell
            'Se obtiene el valor en la celda específica
            line = line & Chr(9) & Chr(9) & Chr(9) & rcHeader.FormattedValue.ToString().Trim()
        Next
        yPos = top + (count * aFont.GetHeight(e.Graphics))
        e.Graphics.DrawString(line, aFont, System.Drawing.Brushes.Black, 10, yPos)
        count = count + 2
        ' Because rowCount is Static, its value survives between PrintPage calls, and each new
        ' page resumes at the first row not yet printed.
        Static rowCount As Integer = 0
        While count < linesPerPage AndAlso rowCount < gridResumen.Rows.Count
            row = gridResumen.Rows(rowCount)
            line = ""
            For Each Cell In row.Cells
                ' Cells with no value are skipped entirely rather than printed as blanks, so the
                ' later values in that row shift one column to the left.
                If Not (Cell.Value Is Nothing) Then
                    'Se obtiene el valor en la celda específica
                    line = line & Chr(9) & Chr(9) & Chr(9) & Cell.Value.ToString().Trim()
                End If
            Next
            'Se manda a imprimir el valor 
            yPos = top + (count * aFont.GetHeight(e.Graphics))
            e.Graphics.DrawString(line, aFont, System.Drawing.Brushes.Black, 10, yPos)
            count = count + 1
            rowCount = rowCount + 1
        End While
        'Comprobar si queda alguna fila en el grid para imprimir
        If rowCount < gridResumen.Rows.Count Then
            e.HasMorePages = True
        Else
            e.HasMorePages = False
            rowCount = 0
        End If
    End Sub


    Private Sub Button_VerInforme_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_VerInforme.Click
        frm.StartPosition = FormStartPosition.CenterScreen   'Establecemos le posición del formulario siempre en el centro de la pantalla

        frm.Show()                                'Mostramos el informe.
    End Sub

    ''' <summary>
    ''' Creates a new PrintDocument on each click and sends the chart page straight to the default
    ''' printer with no dialog.
    ''' </summary>
    Private Sub Button_ImpGrafico_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_ImpGrafico.Click
        Dim pd As New PrintDocument
        AddHandler pd.PrintPage, AddressOf pd_PrintPage
        pd.Print()
    End Sub

    ''' <summary>
    ''' All five filter combos follow the same pattern: beige while focused and white again on
    ''' LostFocus.
    ''' </summary>
    Private Sub Combo_Tipo_Estadistica_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Combo_Tipo_Estadistica.GotFocus
        Combo_Tipo_Estadistica.BackColor = Color.Beige
    End Sub

    ''' <summary>
    ''' Replacing KeyChar with ChrW(0) discards every typed character, so the value can only be
    ''' changed by picking an item from the list.
    ''' </summary>
    Private Sub Combo_Tipo_Estadistica_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Combo_Tipo_Estadistica.KeyPress
        e.KeyChar = ChrW(0)
    End Sub

    Private Sub Combo_Tipo_Estadistica_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Combo_Tipo_Estadistica.LostFocus
        Combo_Tipo_Estadistica.BackColor = Color.White
    End Sub

    Private Sub ComboBox_años_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox_años.GotFocus
        ComboBox_años.BackColor = Color.Beige
    End Sub

    Private Sub ComboBox_años_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ComboBox_años.KeyPress
        e.KeyChar = ChrW(0)
    End Sub

    Private Sub ComboBox_años_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox_años.LostFocus
        ComboBox_años.BackColor = Color.White
    End Sub

    Private Sub ComboBox_Meses_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox_Meses.GotFocus
        ComboBox_Meses.BackColor = Color.Beige
    End Sub

    Private Sub ComboBox_Meses_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ComboBox_Meses.KeyPress
        e.KeyChar = ChrW(0)
    End Sub

    Private Sub ComboBox_Meses_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox_Meses.LostFocus
        ComboBox_Meses.BackColor = Color.White
    End Sub

    Private Sub ComboBox_tipo_de_Operacion_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox_tipo_de_Operacion.GotFocus
        ComboBox_tipo_de_Operacion.BackColor = Color.Beige
    End Sub

    Private Sub ComboBox_tipo_de_Operacion_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ComboBox_tipo_de_Operacion.KeyPress
        e.KeyChar = ChrW(0)
    End Sub

    Private Sub ComboBox_tipo_de_Operacion_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox_tipo_de_Operacion.LostFocus
        ComboBox_tipo_de_Operacion.BackColor = Color.White
    End Sub

    Private Sub ComboBox_tipo_Inmueble_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox_tipo_Inmueble.GotFocus
        ComboBox_tipo_Inmueble.BackColor = Color.Beige
    End Sub

    Private Sub ComboBox_tipo_Inmueble_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ComboBox_tipo_Inmueble.KeyPress
        e.KeyChar = ChrW(0)
    End Sub

    Private Sub ComboBox_tipo_Inmueble_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox_tipo_Inmueble.LostFocus
        ComboBox_tipo_Inmueble.BackColor = Color.White
    End Sub
End Class
