Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views
Imports DevExpress.Data.Filtering
Imports System.IO

Public Class frm_Establecer_Clientes_Interesados

    Dim referenciaSeleccionada As String
    Dim nombreSeleccionado As String
    ''' <summary>
    ''' Record number, counted from 1, of the property in Inmuebles01.dat that Aceptar updates; it
    ''' is set from outside the form and Cancelar resets it to 0.
    ''' </summary>
    Public Numero_de_Inmueble As Integer

    Private Sub frm_Establecer_Clientes_Interesados_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' The logo is optional; without the file the picture box keeps whatever image it already
        ' had.
        If System.IO.File.Exists("C:\LorleTorCloud\LOGOTIPO.JPG") Then
            Dim fichero2 As New System.IO.FileStream("C:\LorleTorCloud\LOGOTIPO.JPG", System.IO.FileMode.Open, System.IO.FileAccess.Read)
            Using Imagen_Leida As Image = Image.FromStream(fichero2)
                ' Copying into a new Bitmap lets the stream be closed right after, because an
                ' image made by Image.FromStream needs its stream to stay open.
                Picture_LogoCliente.Image = New Bitmap(Imagen_Leida)
            End Using
            fichero2.Close()
        End If
        cargaCombos()
    End Sub

    Private Sub cargaCombos()

        Combo_Tipo_Busqueda.Items.Add("Nombre y Apellidos")
        Combo_Tipo_Busqueda.Items.Add("NIF-CIF")
        Combo_Tipo_Busqueda.Items.Add("Expediente Número")

        ' Selecting the first entry makes name the default search field and keeps the combo text
        ' non-empty, so the filter in CreateData_Lista_Clientes_Específicos applies.
        Combo_Tipo_Busqueda.SelectedIndex = 0

    End Sub

    Private Sub ListView_Lista_Clientes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)


    End Sub

    Private Sub Button_Aceptar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Aceptar.Click

        Dim Inmueble01 As Estructura_Inmueble01

        Dim Ruta_Datos_clientes01 As String
        Dim Fichero_Inmuebles01 As Integer
        Dim Clientes_Interesados_Actual As String
        Dim columnView As DevExpress.XtraGrid.Views.Base.ColumnView
        Dim leido As String
        Dim i As Integer
        Dim contador As Integer = 0

        columnView = TryCast(Me.GridControl_Lista_Clientes.MainView, DevExpress.XtraGrid.Views.Base.ColumnView)


        '*** Leemos el inmueble ...
        Ruta_Datos_clientes01 = RUTA & "Data\Inmuebles01.dat"
        Fichero_Inmuebles01 = FreeFile()
        FileClose(Fichero_Inmuebles01)
        ' Random mode with record length Len(Inmueble01) makes each FileGet/FilePut record number
        ' address one fixed-size property record.
        FileOpen(Fichero_Inmuebles01, Ruta_Datos_clientes01, OpenMode.Random, OpenAccess.ReadWrite, OpenShare.Shared, Len(Inmueble01))


        ' The record count is file length over record length; e.g. a 12000-byte file with 400-byte
        ' records holds records 1 to 30, so a value of 0 or 31 skips the update and the form just
        ' closes.
        If ( _
            (Numero_de_Inmueble > 0) And _
            (Numero_de_Inmueble <= LOF(Fichero_Inmuebles01) / Len(Inmueble01)) _
            ) Then

            FileGet(Fichero_Inmuebles01, Inmueble01, Numero_de_Inmueble)

            ' The existing list is a run of 8-digit client record numbers; it is cleaned and
            ' trimmed so that new numbers are appended right after the last one instead of after
            ' the trailing padding.
            Clientes_Interesados_Actual = LimpiaCaracteres(Inmueble01.REFERENCIA_CLIENTES_INTERESADOS.Trim).Trim
            If columnView.GetSelectedRows.Length > 0 Then
                ' Walks every row handle between the first and last selected one and checks
                ' IsRowSelected, because with multi-select that range can contain rows that are
                ' not selected.
                For i = columnView.GetSelectedRows.First To columnView.GetSelectedRows.Last
                    If (columnView.IsRowSelected(i) = True) Then

                        ' Num holds the client record number; padding it to 8 digits keeps entries
                        ' fixed-width, e.g. record 37 becomes 00000037. Numbers already in the
                        ' list are not checked, so reselecting a client appends it a second time.
                        leido = columnView.GetRowCellDisplayText(i, "Num").PadLeft(8, "0"c)
                        Clientes_Interesados_Actual += leido

                    End If
                Next i
            End If

            ' Fills the rest of the field with spaces up to 400 characters; PadRight does not
            ' shorten a string that is already longer.
            Clientes_Interesados_Actual = Clientes_Interesados_Actual.PadRight(400, " "c)

            Inmueble01.REFERENCIA_CLIENTES_INTERESADOS = Clientes_Interesados_Actual

            FilePut(Fichero_Inmuebles01, Inmueble01, Numero_de_Inmueble)

            ' Lista_Clientes_Interesados is only updated when the property record was actually
            ' written.
            Lista_Clientes_Interesados = Inmueble01.REFERENCIA_CLIENTES_INTERESADOS

        End If

        ' Reached on both paths, whether or not the record number was in range.
        FileClose(Fichero_Inmuebles01)
        Me.Close()
    End Sub

    Private Sub Button_Cancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Cancelar.Click
        ' Cancel writes nothing to the property file and leaves Lista_Clientes_Interesados
        ' unchanged; it only sets the flag and zeroes the property number.
        CLIENTES_ALQUILER_SELECCIONADOS = True
        Numero_de_Inmueble = 0
        Me.Close()
    End Sub

    Private Sub SimpleButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton1.Click

        ' Runs the filtered load; the wait cursor covers the whole file scan.
        Me.Cursor = Cursors.WaitCursor
        Dim DT_Lista_Expedientes As DataTable = CreateData_Lista_Clientes_Específicos()
        Me.GridControl_Lista_Clientes.DataSource = DT_Lista_Expedientes

        Dim b = Me.GridControl_Lista_Clientes.DataBindings
        ' Shows how many clients passed the filter, read from the grid after binding.
        Me.Label1_Numero_Clientes.Text = Me.GridView1.RowCount.ToString

        Me.Cursor = Cursors.Default

    End Sub

    ''' <summary>
    ''' Builds the grid table for every active client with no search filter: one row per record that
    ''' is not deleted and has a blank Alquilo_o_Compro, highest record number first.
    ''' </summary>
    Private Function CreateData_Lista_Todos_los_Clientes() As DataTable

        Dim Clientes01 As Estructura_Clientes01
        Dim Fichero_Clientes01 As Integer
        Dim Registros_Inmuebles01() As Estructura_Clientes01
        Dim Registro_Inmuebles01_Offset As Long
        Dim Registros_Inmuebles01_Fichero_Tamaño As Long
        Dim Contador_Campos As Integer
        Dim NombreColumna As String = ""
        Dim columna_numerica As Long
        Dim Numero_Registros As Integer
        Dim Progress_Parcial As Integer
        Dim Contador_Parcial As Integer
        Dim Progress_Total As Integer
        Dim Ruta_Datos_Inmuebles01 As String
        Dim Valores_Fila() As String
        Dim Caracteristicas_Adicionales() As String
        Dim tabla As DataTable

        Dim i As Integer
        Dim contador_vuelta As Integer


        ' **** Cargamos los datos de los clientes...
        Ruta_Datos_Inmuebles01 = RUTA_LOCAL & "\Data\Clientes01.dat"
        Fichero_Clientes01 = FreeFile()
        FileClose(Fichero_Clientes01)
        FileOpen(Fichero_Clientes01, Ruta_Datos_Inmuebles01, OpenMode.Random, OpenAccess.ReadWrite, OpenShare.Shared, Len(Clientes01))

        ReDim Registros_Inmuebles01((LOF(Fichero_Clientes01) / Len(Clientes01)) - 1)

        tabla = New DataTable()
        tabla.Clear()
        ' Each row gets a new Guid as its key; the client record number goes in Num as text and is
        ' what Aceptar reads back.
        tabla.PrimaryKey = New DataColumn() {tabla.Columns.Add("ID", GetType(Guid))}
        tabla.Columns.Add("GridColumn1", GetType(String))
        tabla.Columns.Add("GridColumn2", GetType(String))
        tabla.Columns.Add("GridColumn3", GetType(String))
        tabla.Columns.Add("GridColumn4", GetType(String))
        tabla.Columns.Add("GridColumn5", GetType(String))
        tabla.Columns.Add("Num", GetType(String))

        ' Indices 0 to 4 match GridColumn1 to GridColumn5; the array is reused for every row, so
        ' any slot the loop below does not write keeps its earlier content.
        ReDim Valores_Fila(5)

        ' **** Linkamos la barra con el proceso ...
        Me.ProgressBarControl1.Properties.Minimum = 0
        Me.ProgressBarControl1.Properties.Maximum = 100
        ' Records per one percent of progress; e.g. 2500 records gives 25, so the bar moves one
        ' step every 25 records. With fewer than 100 records this is 0, and since the counter
        ' starts at 1 the bar stays at 0 for the whole scan.
        Progress_Parcial = Int(LOF(Fichero_Clientes01) / Len(Clientes01) / 100)
        Contador_Parcial = 0
        Progress_Total = 0
        Me.ProgressBarControl1.Position = Progress_Total

        ' Reads from the last record down to 1, so rows appear with the newest record numbers
        ' first.
        For Registro_Inmuebles01_Offset = LOF(Fichero_Clientes01) / Len(Clientes01) To 1 Step -1

            FileGet(Fichero_Clientes01, Clientes01, Registro_Inmuebles01_Offset)

            Contador_Parcial = Contador_Parcial + 1
            If Contador_Parcial = Progress_Parcial Then
                Contador_Parcial = 0
                Progress_Total = Progress_Total + 1
                ' Leftover records after the last full step can push the count past 100, so it is
                ' capped at the bar maximum.
                If Progress_Total > 100 Then Progress_Total = 100
                Me.ProgressBarControl1.Position = Progress_Total
                Me.ProgressBarControl1.Refresh()
                ' Lets the form repaint while the scan runs on the UI thread.
                Application.DoEvents()


            End If

            ' Only records not marked BORRADO_SI and with a blank Alquilo_o_Compro are listed.
            If ((Clientes01.Borrado <> BORRADO_SI) AndAlso (Clientes01.Alquilo_o_Compro.Trim = "")) Then
                contador_vuelta = 0
                Do
                    contador_vuelta = contador_vuelta + 1
                    NombreColumna = "GridColumn" & contador_vuelta.ToString
                    ' The caption set on GridView1 for each column decides which client field
                    ' fills that slot, so changing captions changes row content without touching
                    ' this code.
                    Dim nombre As String = Me.GridView1.Columns(NombreColumna).Caption
                    If nombre = "Nombre y Apellidos" Then
                        Valores_Fila(contador_vuelta - 1) = Clientes01.Nombre_Apellidos.Trim
                    ElseIf nombre = "N.I.F." Then
                        Valores_Fila(contador_vuelta - 1) = Clientes01.Nif.Trim
                    ElseIf nombre = "Dirección" Then
                        Valores_Fila(contador_vuelta - 1) = Clientes01.Dirección.Trim
                    ElseIf nombre = "Población" Then
                        Valores_Fila(contador_vuelta - 1) = Clientes01.Población.Trim
                    ElseIf nombre = "Provincia" Then
                        Valores_Fila(contador_vuelta - 1) = Clientes01.Provincia.Trim
                    ElseIf nombre = "Codigo Postal" Then
                        Valores_Fila(contador_vuelta - 1) = Clientes01.Codigo_Postal.Trim
                    ElseIf nombre = "Teléfono" Then
                        Valores_Fila(contador_vuelta - 1) = Clientes01.Teléfono.Trim
                    ElseIf nombre = "Fax" Then
                        Valores_Fila(contador_vuelta - 1) = Clientes01.Fax.Trim
                    ElseIf nombre = "Móvil" Then
                        Valores_Fila(contador_vuelta - 1) = Clientes01.Movil.Trim
                    ElseIf nombre = "Email" Then
                        Valores_Fila(contador_vuelta - 1) = Clientes01.E_Mail.Trim
                    ElseIf nombre = "Interesado en" Then
                        Valores_Fila(contador_vuelta - 1) = Clientes01.Interesado_En.Trim
                    ElseIf nombre = "Tipos de Inmuebles" Then
                        NombreColumna = ""
                        ' TipoInmueble_Interesado is a |-separated list of two-letter codes; e.g.
                        ' Ap|Pi builds ", Apartamento, Piso". Codes not in the list below are
                        ' skipped.
                        Caracteristicas_Adicionales = Split(Clientes01.TipoInmueble_Interesado.Trim, "|")
                        For Each characteristic As String In Caracteristicas_Adicionales
                            Select Case characteristic
                                Case "TO" : NombreColumna += ", TODOS"
                                Case "Ap" : NombreColumna += ", Apartamento"
                                Case "At" : NombreColumna += ", Ático"
                                Case "CI" : NombreColumna += ", Casa Individual"
                                Case "CR" : NombreColumna += ", Casa Rural"
                                Case "CA" : NombreColumna += ", Chalet Adosado"
                                Case "Ch" : NombreColumna += ", Chalet"
                                Case "Du" : NombreColumna += ", Duplex"
                                Case "Ed" : NombreColumna += ", Edicio"
                                Case "Es" : NombreColumna += ", Estudio"
                                Case "FR" : NombreColumna += ", Finca Rústica"
                                Case "FU" : NombreColumna += ", Finca Urbana"
                                Case "Ga" : NombreColumna += ", Garaje"
                                Case "Lo" : NombreColumna += ", Local"
                                Case "MP" : NombreColumna += ", Mansión/Palacio"
                                Case "NI" : NombreColumna += ", Nave Industrial"
                                Case "Ot" : NombreColumna += ", Otros"
                                Case "Pi" : NombreColumna += ", Piso"
                            End Select
                        Next

                        If NombreColumna.Trim <> "" Then
                            NombreColumna = Mid(NombreColumna, 3, Len(NombreColumna) - 2)
                        Else
                            NombreColumna = "TODOS"
                        End If

                        Valores_Fila(contador_vuelta - 1) = NombreColumna
                    End If

                    columna_numerica = contador_vuelta
                    ' Exits after the second pass, so only GridColumn1 and GridColumn2 are filled
                    ' from the record; slots 2 to 4 are never written here and go into the row as
                    ' Nothing.
                    If columna_numerica > 1 Then Exit Do
                Loop

                ' Num receives the record number, which Aceptar pads and stores on the property.
                tabla.Rows.Add(Guid.NewGuid, Valores_Fila(0), Valores_Fila(1), Valores_Fila(2), Valores_Fila(3), Valores_Fila(4), Registro_Inmuebles01_Offset.ToString)

            End If

        Next

        ' Resets the bar so it shows empty once loading is done.
        Me.ProgressBarControl1.Position = 0
        Me.ProgressBarControl1.Refresh()
        Application.DoEvents()

        '*** Devolvemos el DataTable..
        FileClose(Fichero_Clientes01)

        Return tabla

    End Function

    ''' <summary>
    ''' Same scan as CreateData_Lista_Todos_los_Clientes, plus a case-insensitive substring filter
    ''' on the field chosen in Combo_Tipo_Busqueda, using the text of TextBox_Busqueda.
    ''' </summary>
    Private Function CreateData_Lista_Clientes_Específicos() As DataTable
        Dim Clientes01 As Estructura_Clientes01
        Dim Fichero_Clientes01 As Integer
        Dim Registros_Inmuebles01() As Estructura_Clientes01
        Dim Registro_Inmuebles01_Offset As Integer
        Dim Registros_Inmuebles01_Fichero_Tamaño As Integer
        Dim Contador_Campos As Integer
        Dim NombreColumna As String = ""
        Dim columna_numerica As Integer
        Dim Numero_Registros As Integer
        Dim Progress_Parcial As Integer
        Dim Contador_Parcial As Integer
        Dim Progress_Total As Integer
        Dim Ruta_Datos_Inmuebles01 As String
        Dim Valores_Fila() As String
        Dim Caracteristicas_Adicionales() As String
        Dim tabla As DataTable
        Dim añadir As Boolean

        Dim i As Integer
        Dim j As Integer
        Dim contador_vuelta As Integer


        ' **** Cargamos los datos de los clientes...
        Ruta_Datos_Inmuebles01 = RUTA_LOCAL & "\Data\Clientes01.dat"
        Fichero_Clientes01 = FreeFile()
        FileClose(Fichero_Clientes01)
        FileOpen(Fichero_Clientes01, Ruta_Datos_Inmuebles01, OpenMode.Random, OpenAccess.ReadWrite, OpenShare.Shared, Len(Clientes01))

        ReDim Registros_Inmuebles01((LOF(Fichero_Clientes01) / Len(Clientes01)) - 1)

        tabla = New DataTable()
        tabla.Clear()
        tabla.PrimaryKey = New DataColumn() {tabla.Columns.Add("ID", GetType(Guid))}
        tabla.Columns.Add("GridColumn1", GetType(String))
        tabla.Columns.Add("GridColumn2", GetType(String))
        tabla.Columns.Add("GridColumn3", GetType(String))
        tabla.Columns.Add("GridColumn4", GetType(String))
        tabla.Columns.Add("GridColumn5", GetType(String))
        tabla.Columns.Add("Num", GetType(String))

        ReDim Valores_Fila(5)

        ' **** Linkamos la barra con el proceso ...
        Me.ProgressBarControl1.Properties.Minimum = 0
        Me.ProgressBarControl1.Properties.Maximum = 100
        ' Same progress stepping as the unfiltered loader; with under 100 records the bar does not
        ' move.
        Progress_Parcial = Int(LOF(Fichero_Clientes01) / Len(Clientes01) / 100)
        Contador_Parcial = 0
        Progress_Total = 0
        Me.ProgressBarControl1.Position = Progress_Total

        For Registro_Inmuebles01_Offset = LOF(Fichero_Clientes01) / Len(Clientes01) To 1 Step -1

            FileGet(Fichero_Clientes01, Clientes01, Registro_Inmuebles01_Offset)

            Contador_Parcial = Contador_Parcial + 1
            If Contador_Parcial = Progress_Parcial Then
                Contador_Parcial = 0
                Progress_Total = Progress_Total + 1
                If Progress_Total > 100 Then Progress_Total = 100
                Me.ProgressBarControl1.Position = Progress_Total
                Me.ProgressBarControl1.Refresh()
                Application.DoEvents()


            End If

            If ((Clientes01.Borrado <> BORRADO_SI) AndAlso (Clientes01.Alquilo_o_Compro.Trim = "")) Then

                añadir = True
                ' With an empty combo text, or a text matching none of the three cases below,
                ' every active record is added.
                If Combo_Tipo_Busqueda.Text.Trim <> "" Then
                    ' Aplicamos Filtro

                    Select Case Combo_Tipo_Busqueda.Text.Trim
                        ' InStr returns 0 when the search text is not found; both sides are
                        ' upper-cased, so a search for b12 matches a NIF containing B12.
                        Case "NIF-CIF" : If InStr(Clientes01.Nif.Trim.ToUpper, TextBox_Busqueda.Text.Trim.ToUpper) = 0 Then añadir = False
                        Case "Nombre y Apellidos" : If InStr(Clientes01.Nombre_Apellidos.Trim.ToUpper, TextBox_Busqueda.Text.Trim.ToUpper) = 0 Then añadir = False
                        ' Expediente Número searches the Expendiente_numero field.
                        Case "Expediente Número" : If InStr(Clientes01.Expendiente_numero.Trim.ToUpper, TextBox_Busqueda.Text.Trim.ToUpper) = 0 Then añadir = False
                    End Select

                End If

                If añadir = True Then

                    contador_vuelta = 0
                    Do
                        contador_vuelta = contador_vuelta + 1
                        NombreColumna = "GridColumn" & contador_vuelta.ToString
                        ' Column filling is identical to the unfiltered loader: captions pick the
                        ' field and only the first two columns are written.
                        Dim nombre As String = Me.GridView1.Columns(NombreColumna).Caption
                        If nombre = "Nombre y Apellidos" Then
                            Valores_Fila(contador_vuelta - 1) = Clientes01.Nombre_Apellidos.Trim
                        ElseIf nombre = "N.I.F." Then
                            Valores_Fila(contador_vuelta - 1) = Clientes01.Nif.Trim
                        ElseIf nombre = "Dirección" Then
                            Valores_Fila(contador_vuelta - 1) = Clientes01.Dirección.Trim
                        ElseIf nombre = "Población" Then
                            Valores_Fila(contador_vuelta - 1) = Clientes01.Población.Trim
                        ElseIf nombre = "Provincia" Then
                            Valores_Fila(contador_vuelta - 1) = Clientes01.Provincia.Trim
                        ElseIf nombre = "Codigo Postal" Then
                            Valores_Fila(contador_vuelta - 1) = Clientes01.Codigo_Postal.Trim
                        ElseIf nombre = "Teléfono" Then
                            Valores_Fila(contador_vuelta - 1) = Clientes01.Teléfono.Trim
                        ElseIf nombre = "Fax" Then
                            Valores_Fila(contador_vuelta - 1) = Clientes01.Fax.Trim
                        ElseIf nombre = "Móvil" Then
                            Valores_Fila(contador_vuelta - 1) = Clientes01.Movil.Trim
                        ElseIf nombre = "Email" Then
                            Valores_Fila(contador_vuelta - 1) = Clientes01.E_Mail.Trim
                        ElseIf nombre = "Interesado en" Then
                            Valores_Fila(contador_vuelta - 1) = Clientes01.Interesado_En.Trim
                        ElseIf nombre = "Tipos de Inmuebles" Then
                            NombreColumna = ""
                            Caracteristicas_Adicionales = Split(Clientes01.TipoInmueble_Interesado.Trim, "|")
                            For Each characteristic As String In Caracteristicas_Adicionales
                                Select Case characteristic
                                    Case "TO" : NombreColumna += ", TODOS"
                                    Case "Ap" : NombreColumna += ", Apartamento"
                                    Case "At" : NombreColumna += ", Ático"
                                    Case "CI" : NombreColumna += ", Casa Individual"
                                    Case "CR" : NombreColumna += ", Casa Rural"
                                    Case "CA" : NombreColumna += ", Chalet Adosado"
                                    Case "Ch" : NombreColumna += ", Chalet"
                                    Case "Du" : NombreColumna += ", Duplex"
                                    Case "Ed" : NombreColumna += ", Edicio"
                                    Case "Es" : NombreColumna += ", Estudio"
                                    Case "FR" : NombreColumna += ", Finca Rústica"
                                    Case "FU" : NombreColumna += ", Finca Urbana"
                                    Case "Ga" : NombreColumna += ", Garaje"
                                    Case "Lo" : NombreColumna += ", Local"
                                    Case "MP" : NombreColumna += ", Mansión/Palacio"
                                    Case "NI" : NombreColumna += ", Nave Industrial"
                                    Case "Ot" : NombreColumna += ", Otros"
                                    Case "Pi" : NombreColumna += ", Piso"
                                End Select
                            Next

                            If NombreColumna.Trim <> "" Then
                                NombreColumna = Mid(NombreColumna, 3, Len(NombreColumna) - 2)
                            Else
                                NombreColumna = "TODOS"
                            End If

                            Valores_Fila(contador_vuelta - 1) = NombreColumna
                        End If

                        columna_numerica = contador_vuelta
                        If columna_numerica > 1 Then Exit Do
                    Loop

                    ' Row layout matches the unfiltered loader, so Aceptar reads Num the same way
                    ' from either list.
                    tabla.Rows.Add(Guid.NewGuid, Valores_Fila(0), Valores_Fila(1), Valores_Fila(2), Valores_Fila(3), Valores_Fila(4), Registro_Inmuebles01_Offset.ToString)

                End If


            End If

        Next

        ' Resets the bar so it shows empty once loading is done.
        Me.ProgressBarControl1.Position = 0
        Me.ProgressBarControl1.Refresh()
        Application.DoEvents()

        '*** Devolvemos el DataTable..
        FileClose(Fichero_Clientes01)

        Return tabla

    End Function

    Private Sub TextBox_Busqueda_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox_Busqueda.KeyPress
        ' Pressing Enter in the search box runs the same search as the button.
        If e.KeyChar = Microsoft.VisualBasic.ChrW(13) Then
            Me.SimpleButton1_Click(Me.SimpleButton1, EventArgs.Empty)
        End If
    End Sub

    Private Sub button_VerTodo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles button_VerTodo.Click

        Me.Cursor = Cursors.WaitCursor
        ' Uses the loader of every client, so the search text and type do not apply to this list.
        Dim DT_Lista_Expedientes As DataTable = CreateData_Lista_Todos_los_Clientes()
        Me.GridControl_Lista_Clientes.DataSource = DT_Lista_Expedientes

        Dim b = Me.GridControl_Lista_Clientes.DataBindings
        ' Here the label counts all active clients rather than search matches.
        Me.Label1_Numero_Clientes.Text = Me.GridView1.RowCount.ToString

        Me.Cursor = Cursors.Default
    End Sub

    Private Sub Label4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label4.Click

    End Sub

End Class
