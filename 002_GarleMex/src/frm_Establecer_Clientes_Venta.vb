' Lets the user pick clients for a property by listing records from the client data file in a
' DevExpress grid, either all of them or those matching a search. The selected clients' record
' numbers are then appended to the buyer reference field of one property record in the property
' data file. The caller sets Numero_de_Inmueble before showing the form. Accepting writes the
' updated property record back and copies the buyer field into the global
' Lista_Clientes_Compradores. Both list builders read the client file from its last record to its
' first and skip deleted records and records whose Alquilo_o_Compro field is not blank. Each grid
' row carries the client's record number in a hidden "Num" column, and that number is what gets
' stored on the property.
Imports System.IO
Imports DevExpress.Utils
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Repository
Imports DevExpress.XtraGrid.Views.Grid

Public Class frm_Establecer_Clientes_Venta

    Private Lista_De_Clientes() As Estructura_Clientes01
    Private referenciaSeleccionada As String
    Private nombreSeleccionado As String
    ''' <summary>
    ''' Used as a 1-based record number in Inmuebles01.dat, so the caller must set it before
    ''' Button_Aceptar runs. A value of 0 or one past the record count makes Button_Aceptar skip the
    ''' write and just close the form.
    ''' </summary>
    Public Numero_de_Inmueble As Integer    ' Pondremos en esta variable el número de inmueble al que asignaremos el  COMPRADOR.

    ''' <summary>
    ''' Runs once when the form opens: it shows the logo if the fixed path exists and then fills the
    ''' search type combo.
    ''' </summary>
    Private Sub frm_Establecer_Clientes_Venta_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' CARGAMOS EL LOGOTIPO.
        If File.Exists("C:\LorleTorCloud\LOGOTIPO.JPG") Then
            ' The stream is opened read-only, so the logo file can still be read while the form
            ' uses the image.
            Dim imageFileStream As New FileStream("C:\LorleTorCloud\LOGOTIPO.JPG", FileMode.Open, FileAccess.Read)
            Using Imagen_Leida As Drawing.Image = Drawing.Image.FromStream(imageFileStream)
                ' Image.FromStream needs its stream for as long as the image lives. Copying it
                ' into a new Bitmap lets the Using block dispose the decoded image and the stream
                ' be closed while the PictureBox keeps its own copy.
                Picture_LogoCliente.Image = New Drawing.Bitmap(Imagen_Leida)
            End Using
            imageFileStream.Close()
        End If

        ' Cargamos los combos.
        cargaCombos()

    End Sub

    ''' <summary>
    ''' The three captions added here are the exact strings that
    ''' CreateData_Lista_Clientes_Específicos compares in its Select Case. Renaming one here without
    ''' renaming it there makes that search type keep every record.
    ''' </summary>
    Private Sub cargaCombos()

        ' Cargamos el combo de Búsqueda por NOMBRE - × NIF-CIF.
        Combo_Tipo_Busqueda.Items.Add("Nombre y Apellidos")
        Combo_Tipo_Busqueda.Items.Add("NIF-CIF")
        Combo_Tipo_Busqueda.Items.Add("Expediente Número")
        ' Index 0 makes name search the default, so Enter in the search box filters by name until
        ' the user picks another type.
        Combo_Tipo_Busqueda.SelectedIndex = 0

    End Sub

    ''' <summary>
    ''' Appends the record number of every selected grid row to the buyer references already stored
    ''' on property record Numero_de_Inmueble, then writes the record back and closes. Nothing is
    ''' removed from the stored list, so picking a client who is already present stores that number
    ''' twice.
    ''' </summary>
    Private Sub Button_Aceptar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Aceptar.Click

        ' Cargamos en el INMUEBLE los clientes COMRADORES.:
        Dim view1 As DevExpress.XtraGrid.Views.Base.ColumnView

        Dim Referencia_Inmueble As String
        Dim Inmueble1 As New Estructura_Inmueble01

        Dim TASource As String

        Dim Fichero1 As Integer
        Dim contador1 As Integer
        Dim x As Integer = 0

        Dim N_Cliente As String

        ' MainView is read as a ColumnView so that selected row handles and cell display text can
        ' be queried without depending on the concrete view type.
        view1 = GridControl_Lista_Clientes.MainView
        ' CON ESTA LÍNEA CARGAMOS EN TASource la ruta donde tenemos el fichero origen Inmuebles01.DAT, que está en localhost.
        TASource = Ruta & "Data\Inmuebles01.dat"
        '===============================CARGAMOS EL NOMBRE DEL TITULAR DEL INMUEBLE Y LAS REFERENCIAS A CLIENTES DEL MISMO========================================
        Fichero1 = FreeFile() : FileClose(Fichero1)
        ' Random mode with record length Len(Inmueble1) makes the FileGet and FilePut record
        ' numbers below refer to fixed-size slots. Record 1 is the first slot.
        FileOpen(Fichero1, TASource, OpenMode.Random, OpenAccess.ReadWrite, OpenShare.Shared, Len(Inmueble1))

        ' LOF divided by the record length gives the record count. For example, a file of 5
        ' records accepts numbers 1 to 5, while 0 or 6 skips the read and write entirely and only
        ' closes the file and the form.
        If Numero_de_Inmueble > 0 And Numero_de_Inmueble <= (LOF(Fichero1) / Len(Inmueble1)) Then
            FileGet(Fichero1, Inmueble1, Numero_de_Inmueble)
            ' LimpiaCaracteres runs before the final Trim, so bytes in a never-written field do
            ' not survive into the reference string that new numbers are appended to.
            Referencia_Inmueble = LimpiaCaracteres(Inmueble1.REFERENCIA_CLIENTES_COMPRAR.Trim).Trim

            ' Obtenemos el array de los Clientes compradores.
            If view1.GetSelectedRows.Length > 0 Then
            ' The loop walks every row handle from the first to the last entry of the selection
            ' array. The IsRowSelected check below keeps only the handles that are really
            ' selected, skipping unselected rows in between.
            For contador1 = view1.GetSelectedRows.First To view1.GetSelectedRows.Last
                If view1.IsRowSelected(contador1) = True Then
                    ' En Num, tenemos el número real asignado en la DATA de todos los clientes.
                    N_Cliente = view1.GetRowCellDisplayText(contador1, "Num").PadLeft(8, "0")
                    ' Each client takes exactly 8 characters. For example, a stored "00000012"
                    ' plus selected rows with Num 7 and 105 becomes "000000120000000700000105".
                    ' Any code that reads this field must split it into 8-character chunks.
                    Referencia_Inmueble = Referencia_Inmueble & N_Cliente
                End If
            Next
            End If

            ' ACABAMOS DE CARGAR TODOS LOS COMPRADOREO SELECCIONADOS:
            Referencia_Inmueble = Referencia_Inmueble.PadRight(400, " ")
            ' Before this assignment the string is padded with spaces to 400 characters, which is
            ' room for 50 eight-digit references, so the whole field is overwritten instead of
            ' leaving stale characters after the new end.
            Inmueble1.REFERENCIA_CLIENTES_COMPRAR = Referencia_Inmueble
            ' The record is written back into the same slot it was read from, and the file is
            ' shared and read-write, so the update lands in place.
            FilePut(Fichero1, Inmueble1, Numero_de_Inmueble)

            ' Cargamos la Variable Global para luego tratarlo en el Formulario de donde venimos.
            Lista_Clientes_Compradores = Inmueble1.REFERENCIA_CLIENTES_COMPRAR

        End If
        ' The file is closed in both branches, so an out-of-range property number still releases
        ' the file number.
        FileClose(Fichero1)

        ' Hemos terminado de montar los compradores. Y los dejamos en la REFERENCIA_CLIENTES_COMPRAR.
        Me.Close()

    End Sub

    ''' <summary>
    ''' Cancel closes without touching the data file and sets Numero_de_Inmueble to 0. The global
    ''' flag is set as shown for the calling form to read.
    ''' </summary>
    Private Sub Button_Cancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Cancelar.Click

        ' Indicamos que NO queremos cargar ning´un Cliente Comprador.
        CLIENTES_VENTA_SELECCIONADOS = True
        Numero_de_Inmueble = 0

        Me.Close()

    End Sub

    ''' <summary>
    ''' Rebuilds the grid from the filtered builder using the current search type and text. The
    ''' Enter key in the search box goes through this same handler.
    ''' </summary>
    Private Sub SimpleButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton1.Click

        ' Cargamos el Cursor de Mano de Espera.
        Cursor = Cursors.WaitCursor

        ' The whole file is read on the UI thread while the progress bar is pumped with DoEvents,
        ' which is why the wait cursor is set around this call.
        GridControl_Lista_Clientes.DataSource = CreateData_Lista_Clientes_Específicos()

        ' RowCount is read from the view after the new source is bound, so the label shows how
        ' many rows the grid displays.
        Me.Label1_Numero_Clientes.Text = Me.GridView1.RowCount.ToString

        ' Cargamos el Cursor de Mano de NO Espera.
        Cursor = Cursors.Default

    End Sub

#Region "CreateData_Lista_Todos_los_Clientes"
    ''' <summary>
    ''' Builds a DataTable of every non-deleted client whose Alquilo_o_Compro field is blank,
    ''' reading the random-access client file from its highest record number down to 1. Rows
    ''' therefore appear newest-slot first.
    ''' </summary>
    Private Function CreateData_Lista_Todos_los_Clientes() As System.Data.DataTable

        ' Queremos listar TODOS los CLIENTE sal cargar la opción del formulario.
        Dim A_Corregir As String

        Dim Estructura_Cliente As New Estructura_Clientes01
        Dim x As Long
        Dim TASource As String
        Dim contador01 As Long
        Dim clave01 As String = ""
        Dim Fichero01 As Integer
        Dim Inmuebles_clientes_Estructura01() As Estructura_Clientes01
        Dim z As Long
        Dim i As Integer
        Dim num_Inmuebles_Clientes As Integer
        Dim valores() As String

        ' CON ESTA LÍNEA CARGAMOS EN TASource la ruta donde tenemos el fichero origen Clientes01.DAT, que está en localhost.
        TASource = RUTA_LOCAL & "\Data\Clientes01.dat"
        '========================================== CARGAMOS EL NOMBRE DEL CLIENTE Y LAS REFERENCIAS A INMUEBLES DEL MISNO ==============================
        Fichero01 = FreeFile() : FileClose(Fichero01)
        FileOpen(Fichero01, TASource, OpenMode.Random, OpenAccess.ReadWrite, OpenShare.Shared, Len(Estructura_Cliente))

        ReDim Inmuebles_clientes_Estructura01(LOF(Fichero01) / Len(Estructura_Cliente) - 1)
        ' Column names GridColumn1 to GridColumn5 and Num must match the grid columns' field names
        ' for the binding to place values. ID gives each row a fresh Guid key because record
        ' numbers are only stored as text in Num.
        Dim Lista_Clientes As New DataTable
        ' Crear el array de DataColumn objetos.
        Lista_Clientes.Clear()
        ' Añadirle las columnas a la DataTable.
        Lista_Clientes.PrimaryKey = New DataColumn() {Lista_Clientes.Columns.Add("ID", GetType(Guid))}
        ' Añadirle las columnas a la DataTable.
        Lista_Clientes.Columns.Add("GridColumn1", GetType(System.String))
        Lista_Clientes.Columns.Add("GridColumn2", GetType(System.String))
        Lista_Clientes.Columns.Add("GridColumn3", GetType(System.String))
        Lista_Clientes.Columns.Add("GridColumn4", GetType(System.String))
        Lista_Clientes.Columns.Add("GridColumn5", GetType(System.String))
        ' Num holds the client's record number in Clientes01.dat, and Button_Aceptar reads it back
        ' to build the 8-digit buyer references.
        Lista_Clientes.Columns.Add("Num", GetType(System.String))
        ' ReDim valores(5) gives six slots, indexes 0 to 5. The same array is reused for every
        ' record, so a slot the caption loop does not assign keeps its earlier value.
        ReDim valores(5)

        '=====================================================================================================================================
        '============================================ARRANCA CARGA DE CLIENTES===============================================================
        ' Actualizamos la ProgressbarControl1.
        ProgressBarControl1.Properties.Minimum = 0
        ProgressBarControl1.Properties.Maximum = 100
        ' This is the number of records per percent of progress. For example, 2,500 records gives
        ' 25, so every 25th record moves the bar one step. With fewer than 100 records the result
        ' is 0, which the counter never equals after its first increment, so the bar stays at 0.
        num_Inmuebles_Clientes = Int(LOF(Fichero01) / Len(Estructura_Cliente) / 100)
        Dim num_actual_Inmuebles_Clientes = 0
        Dim num_porcentage_progress_01 = 0
        ProgressBarControl1.Position = num_porcentage_progress_01
        ' Hacemos esta Condicion para partir desde el primer registro, y no desde el 0
        For contador01 = LOF(Fichero01) / Len(Estructura_Cliente) To 1 Step -1
            ' The For loop counts down from the record count to 1, so contador01 is always a valid
            ' 1-based slot for FileGet.
            FileGet(Fichero01, Estructura_Cliente, contador01)
            num_actual_Inmuebles_Clientes = num_actual_Inmuebles_Clientes + 1
            ' The counter resets each time it reaches the step, so the position rises by one per
            ' step. It is capped at 100 in case rounding yields more than 100 steps.
            If num_actual_Inmuebles_Clientes = num_Inmuebles_Clientes Then : num_actual_Inmuebles_Clientes = 0
                num_porcentage_progress_01 = num_porcentage_progress_01 + 1
                ' Actualizamos la ProgressbarControl1.
                If num_porcentage_progress_01 > 100 Then : num_porcentage_progress_01 = 100 : End If
                ProgressBarControl1.Position = num_porcentage_progress_01
                ProgressBarControl1.Refresh()
                ' DoEvents lets the form repaint the bar during the long read, but it also
                ' processes any other pending input while the loop runs.
                Application.DoEvents()
            End If

            ' Sólo me interesa que sirva para la 1ª Máscara.
            If Estructura_Cliente.Borrado <> BORRADO_SI Then
                ' Only clients with a blank Alquilo_o_Compro are listed. LimpiaCaracteres comes
                ' first so that a never-written field counts as blank.
                If LimpiaCaracteres(Estructura_Cliente.Alquilo_o_Compro).Trim = "" Then
                    x = 0
                    ' The loop runs with x = 0 and x = 1, reading the captions of GridColumn1 and
                    ' GridColumn2 and filling valores(0) and valores(1) with the client field
                    ' whose label matches each caption. A caption that matches no Case leaves that
                    ' slot unchanged.
                    Do
                        z = x + 1
                        clave01 = CStr("GridColumn" & z.ToString)
                        ' The mapping is driven by the grid designer's captions, so changing a
                        ' column caption changes which client field lands in that column.
                        Dim NombreCampo As String = Me.GridView1.Columns(clave01).Caption
                        Select Case NombreCampo
                            Case "Nombre y Apellidos"
                                valores(x) = Estructura_Cliente.Nombre_Apellidos.Trim
                            Case "N.I.F."
                                valores(x) = Estructura_Cliente.Nif.Trim
                            Case "Dirección"
                                valores(x) = Estructura_Cliente.Dirección.Trim
                            Case "Población"
                                valores(x) = Estructura_Cliente.Población.Trim
                            Case "Provincia"
                                valores(x) = Estructura_Cliente.Provincia.Trim
                            Case "Codigo Postal"
                                valores(x) = Estructura_Cliente.Codigo_Postal.Trim
                            Case "Teléfono"
                                valores(x) = Estructura_Cliente.Teléfono.Trim
                            Case "Fax"
                                valores(x) = Estructura_Cliente.Fax.Trim
                            Case "Móvil"
                                valores(x) = Estructura_Cliente.Movil.Trim
                            Case "Email"
                                valores(x) = Estructura_Cliente.E_Mail.Trim
                            Case "Interesado en"
                                valores(x) = Estructura_Cliente.Interesado_En.Trim
                            Case "Tipos de Inmuebles"
                                A_Corregir = ""
                                ' Haremos los "split" para cargar las cadenas.
                                Dim words1() As String
                                words1 = Split(Estructura_Cliente.TipoInmueble_Interesado.Trim, "|")
                                For i = 0 To words1.Count - 1
                                    Select Case words1(i)
                                        Case "TO"
                                            A_Corregir = A_Corregir & ", TODOS"
                                        Case "Ap"
                                            A_Corregir = A_Corregir & ", Apartamento"
                                        Case "At"
                                            A_Corregir = A_Corregir & ", Ático"
                                        Case "CI"
                                            A_Corregir = A_Corregir & ", Casa Individual"
                                        Case "CR"
                                            A_Corregir = A_Corregir & ", Casa Rural"
                                        Case "CA"
                                            A_Corregir = A_Corregir & ", Chalet Adosado"
                                        Case "Ch"
                                            A_Corregir = A_Corregir & ", Chalet"
                                        Case "Du"
                                            A_Corregir = A_Corregir & ", Duplex"
                                        Case "Ed"
                                            A_Corregir = A_Corregir & ", Edicio"
                                        Case "Es"
                                            A_Corregir = A_Corregir & ", Estudio"
                                        Case "FR"
                                            A_Corregir = A_Corregir & ", Finca Rústica"
                                        Case "FU"
                                            A_Corregir = A_Corregir & ", Finca Urbana"
                                        Case "Ga"
                                            A_Corregir = A_Corregir & ", Garaje"
                                        Case "Lo"
                                            A_Corregir = A_Corregir & ", Local"
                                        Case "MP"
                                            A_Corregir = A_Corregir & ", Mansión/Palacio"
                                        Case "NI"
                                            A_Corregir = A_Corregir & ", Nave Industrial"
                                        Case "Ot"
                                            A_Corregir = A_Corregir & ", Otros"
                                        Case "Pi"
                                            A_Corregir = A_Corregir & ", Piso"
                                    End Select
                                Next
                                If A_Corregir.Trim <> "" Then : A_Corregir = Mid(A_Corregir, 3, Len(A_Corregir) - 2) : Else : A_Corregir = "TODOS" : End If
                                valores(x) = A_Corregir
                        End Select
                        ' After the loop, Rows.Add passes valores(0) to valores(4) in column order
                        ' and the current record number as Num.
                        x = x + 1
                    Loop While x <= 1

                    ' Creamos el ROW en el Control.
                    Lista_Clientes.Rows.Add(Guid.NewGuid, valores(0), valores(1), valores(2), valores(3), valores(4), contador01.ToString)
                End If
            End If
        Next
        ' Actualizamos la ProgressbarControl1.
        ProgressBarControl1.Position = 0
        ProgressBarControl1.Refresh()
        Application.DoEvents()

        ' Cerramos el FICHERO.
        FileClose(Fichero01)
        ' The file is closed before the table is returned, and the progress bar is back at 0 for
        ' the next load.
        CreateData_Lista_Todos_los_Clientes = Lista_Clientes

    End Function
#End Region

#Region "CreateData_Lista_Clientes_Específicos"
    ''' <summary>
    ''' Same read, skip rules and row layout as CreateData_Lista_Todos_los_Clientes, with an extra
    ''' filter. The chosen search type picks a client field, and a record is listed only if that
    ''' field contains the search text.
    ''' </summary>
    Private Function CreateData_Lista_Clientes_Específicos() As System.Data.DataTable

        Dim A_Corregir As String

        Dim Estructura_Cliente As New Estructura_Clientes01
        Dim x As Integer
        Dim TASource As String
        Dim contador01, z, i As Integer
        Dim clave01 As String = ""
        Dim Fichero01 As Integer
        Dim Inmuebles_clientes_Estructura01() As Estructura_Clientes01
        Dim num_Inmuebles_Clientes As Integer
        Dim valores() As String
        Dim seleccionado As Boolean

        ' CON ESTA LÍNEA CARGAMOS EN TASource la ruta donde tenemos el fichero origen Clientes01.DAT, que está en localhost.
        TASource = RUTA_LOCAL & "\Data\Clientes01.dat"
        '========================================== CARGAMOS EL NOMBRE DEL CLIENTE Y LAS REFERENCIAS A INMUEBLES DEL MISNO ==============================
        Fichero01 = FreeFile() : FileClose(Fichero01)
        FileOpen(Fichero01, TASource, OpenMode.Random, OpenAccess.ReadWrite, OpenShare.Shared, Len(Estructura_Cliente))

        ReDim Inmuebles_clientes_Estructura01(LOF(Fichero01) / Len(Estructura_Cliente) - 1)
        Dim Lista_Clientes As New DataTable
        ' Crear el array de DataColumn objetos.
        Lista_Clientes.Clear()
        ' Añadirle las columnas a la DataTable.
        Lista_Clientes.PrimaryKey = New DataColumn() {Lista_Clientes.Columns.Add("ID", GetType(Guid))}
        ' Añadirle las columnas a la DataTable.
        Lista_Clientes.Columns.Add("GridColumn1", GetType(System.String))
        Lista_Clientes.Columns.Add("GridColumn2", GetType(System.String))
        Lista_Clientes.Columns.Add("GridColumn3", GetType(System.String))
        Lista_Clientes.Columns.Add("GridColumn4", GetType(System.String))
        Lista_Clientes.Columns.Add("GridColumn5", GetType(System.String))
        Lista_Clientes.Columns.Add("Num", GetType(System.String))
        ReDim valores(5)

        '=====================================================================================================================================
        '============================================ARRANCA CARGA DE CLIENTES===============================================================
        ' Actualizamos la ProgressbarControl1.
        ProgressBarControl1.Properties.Minimum = 0
        ProgressBarControl1.Properties.Maximum = 100
        ' Same records-per-percent step as in the full list. A file of 300 records moves the bar
        ' once every 3 records.
        num_Inmuebles_Clientes = Int(LOF(Fichero01) / Len(Estructura_Cliente) / 100)
        Dim num_actual_Inmuebles_Clientes = 0
        Dim num_porcentage_progress_01 = 0
        ProgressBarControl1.Position = num_porcentage_progress_01
        ' Hacemos esta Condicion para partir desde el primer registro, y no desde el 0
        For contador01 = LOF(Fichero01) / Len(Estructura_Cliente) To 1 Step -1
            ' Records are read from the highest slot down, so matches appear in descending
            ' record-number order.
            FileGet(Fichero01, Estructura_Cliente, contador01)
            num_actual_Inmuebles_Clientes = num_actual_Inmuebles_Clientes + 1
            If num_actual_Inmuebles_Clientes = num_Inmuebles_Clientes Then : num_actual_Inmuebles_Clientes = 0
                num_porcentage_progress_01 = num_porcentage_progress_01 + 1
                ' Actualizamos la ProgressbarControl1.
                If num_porcentage_progress_01 > 100 Then : num_porcentage_progress_01 = 100 : End If
                ProgressBarControl1.Position = num_porcentage_progress_01
                ProgressBarControl1.Refresh()
                Application.DoEvents()
            End If

            ' Sólo me interesa que sirva para la 1ª Máscara. A field never written holds NULs (Mono's
            ' FilePut), which only LimpiaCaracteres takes off.
            If Estructura_Cliente.Borrado <> BORRADO_SI Then
                If LimpiaCaracteres(Estructura_Cliente.Alquilo_o_Compro).Trim = "" Then
                    ' Each record starts as selected and is dropped only by a failing search
                    ' condition, so a combo text outside the three cases lists every eligible
                    ' record.
                    seleccionado = True
                    ' Aquí iré poniendo cada condicion de BÚSQUEDA.
                    If Combo_Tipo_Busqueda.Text.Trim <> "" Then
                        ' These Case labels must stay identical to the combo items added in
                        ' cargaCombos.
                        Select Case Combo_Tipo_Busqueda.Text.Trim
                            Case "NIF-CIF"
                                ' InStr returns 0 when the text is not found. Both sides are
                                ' upper-cased and trimmed, so the match is a case-insensitive
                                ' substring search. For example, "gar" matches a name containing
                                ' "García".
                                If InStr(Estructura_Cliente.Nif.Trim.ToUpper, TextBox_Busqueda.Text.Trim.ToUpper) = 0 Then
                                    seleccionado = False
                                End If
                            Case "Nombre y Apellidos"
                                If InStr(Estructura_Cliente.Nombre_Apellidos.Trim.ToUpper, TextBox_Busqueda.Text.Trim.ToUpper) = 0 Then
                                    seleccionado = False
                                End If
                            Case "Expediente Número"
                                If InStr(Estructura_Cliente.Expendiente_numero.Trim.ToUpper, TextBox_Busqueda.Text.Trim.ToUpper) = 0 Then
                                    seleccionado = False
                                End If
                        End Select
                    End If
                    ' Only records that pass the filter reach the caption loop, so valores keeps
                    ' the values of the last listed record for any slot the loop does not assign.
                    If seleccionado = True Then


                    ' As in the full list, only x = 0 and x = 1 are processed, mapping the first
                    ' two grid captions to client fields.
                    x = 0
                    Do
                        z = x + 1
                        clave01 = CStr("GridColumn" & z.ToString)
                        Dim NombreCampo As String = Me.GridView1.Columns(clave01).Caption
                        Select Case NombreCampo
                            Case "Nombre y Apellidos"
                                valores(x) = Estructura_Cliente.Nombre_Apellidos.Trim
                            Case "N.I.F."
                                valores(x) = Estructura_Cliente.Nif.Trim
                            Case "Dirección"
                                valores(x) = Estructura_Cliente.Dirección.Trim
                            Case "Población"
                                valores(x) = Estructura_Cliente.Población.Trim
                            Case "Provincia"
                                valores(x) = Estructura_Cliente.Provincia.Trim
                            Case "Codigo Postal"
                                valores(x) = Estructura_Cliente.Codigo_Postal.Trim
                            Case "Teléfono"
                                valores(x) = Estructura_Cliente.Teléfono.Trim
                            Case "Fax"
                                valores(x) = Estructura_Cliente.Fax.Trim
                            Case "Móvil"
                                valores(x) = Estructura_Cliente.Movil.Trim
                            Case "Email"
                                valores(x) = Estructura_Cliente.E_Mail.Trim
                            Case "Interesado en"
                                valores(x) = Estructura_Cliente.Interesado_En.Trim
                            Case "Tipos de Inmuebles"
                                A_Corregir = ""
                                ' Haremos los "split" para cargar las cadenas.
                                Dim words1() As String
                                ' The codes are split on "|" and each known two-letter code is
                                ' expanded to its name, exactly as in the full list.
                                words1 = Split(Estructura_Cliente.TipoInmueble_Interesado.Trim, "|")
                                For i = 0 To words1.Count - 1
                                    Select Case words1(i)
                                        Case "TO"
                                            A_Corregir = A_Corregir & ", TODOS"
                                        Case "Ap"
                                            A_Corregir = A_Corregir & ", Apartamento"
                                        Case "At"
                                            A_Corregir = A_Corregir & ", Ático"
                                        Case "CI"
                                            A_Corregir = A_Corregir & ", Casa Individual"
                                        Case "CR"
                                            A_Corregir = A_Corregir & ", Casa Rural"
                                        Case "CA"
                                            A_Corregir = A_Corregir & ", Chalet Adosado"
                                        Case "Ch"
                                            A_Corregir = A_Corregir & ", Chalet"
                                        Case "Du"
                                            A_Corregir = A_Corregir & ", Duplex"
                                        Case "Ed"
                                            A_Corregir = A_Corregir & ", Edicio"
                                        Case "Es"
                                            A_Corregir = A_Corregir & ", Estudio"
                                        Case "FR"
                                            A_Corregir = A_Corregir & ", Finca Rústica"
                                        Case "FU"
                                            A_Corregir = A_Corregir & ", Finca Urbana"
                                        Case "Ga"
                                            A_Corregir = A_Corregir & ", Garaje"
                                        Case "Lo"
                                            A_Corregir = A_Corregir & ", Local"
                                        Case "MP"
                                            A_Corregir = A_Corregir & ", Mansión/Palacio"
                                        Case "NI"
                                            A_Corregir = A_Corregir & ", Nave Industrial"
                                        Case "Ot"
                                            A_Corregir = A_Corregir & ", Otros"
                                        Case "Pi"
                                            A_Corregir = A_Corregir & ", Piso"
                                    End Select
                                Next
                                If A_Corregir.Trim <> "" Then : A_Corregir = Mid(A_Corregir, 3, Len(A_Corregir) - 2) : Else : A_Corregir = "TODOS" : End If
                                valores(x) = A_Corregir
                        End Select
                        ' After the loop, the row added below carries the record number in Num,
                        ' which Button_Aceptar pads to 8 digits.
                        x = x + 1
                    Loop While x <= 1

                    ' Creamos el ROW en el Control.
                    Lista_Clientes.Rows.Add(Guid.NewGuid, valores(0), valores(1), valores(2), valores(3), valores(4), contador01.ToString)

                End If
                End If
            End If
        Next
        ' Actualizamos la ProgressbarControl1.
        ProgressBarControl1.Position = 0
        ProgressBarControl1.Refresh()
        Application.DoEvents()

        ' Cerramos el FICHERO.
        FileClose(Fichero01)
        ' The returned table is bound by SimpleButton1_Click. The file handle is already closed at
        ' this point.
        CreateData_Lista_Clientes_Específicos = Lista_Clientes

    End Function
#End Region

    ''' <summary>
    ''' Pressing Enter in the search box runs the same search as the search button, passing the
    ''' button as sender.
    ''' </summary>
    Private Sub TextBox_Busqueda_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox_Busqueda.KeyPress

        ' Chr(13) is the carriage return that Enter produces in KeyPress. Other keys are left to
        ' the text box.
        If e.KeyChar = Chr(13) Then
            Me.SimpleButton1_Click(SimpleButton1, System.EventArgs.Empty)
        End If

    End Sub

    ''' <summary>
    ''' Lists every eligible client regardless of the search box, and still requires a blank
    ''' Alquilo_o_Compro field and a record that is not deleted.
    ''' </summary>
    Private Sub button_VerTodo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles button_VerTodo.Click

        ' Cargamos el Cursor de Mano de Espera.
        Cursor = Cursors.WaitCursor

        ' Uses the builder that lists every client, so the search type and text currently
        ' entered do not apply to this list.
        GridControl_Lista_Clientes.DataSource = CreateData_Lista_Todos_los_Clientes()

        ' The count shows the rows in the view after the full list is bound, so it replaces any
        ' count left from an earlier search.
        Me.Label1_Numero_Clientes.Text = Me.GridView1.RowCount.ToString

        ' Cargamos el Cursor de Mano de NO Espera.
        Cursor = Cursors.Default

    End Sub

End Class
