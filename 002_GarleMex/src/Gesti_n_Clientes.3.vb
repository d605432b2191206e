' Gestión_Clientes's members that its controls and code call and no file held: the load, the
' lists (all clients, the search), new and edit client with the in-use check
' (Revisa_Registro_Cliente), close, print, the column-caption change and "Enviar SMS", which hands
' the listed clients to the SMS program.
Imports System.IO

Partial Public Class Gestión_Clientes

    Dim Listado_Realizado As String = ""
    ''' <summary>
    ''' Set by GridView1_MouseDown to the caption and index of the clicked column;
    ''' Button_ModificarColumna_Click and the field combo use them afterwards.
    ''' </summary>
    Dim NombreColumnaModificar As String
    Dim NumeroColumnaModificar As Int32

    Private Sub Gestión_Clientes_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        If File.Exists("C:\LorleTorCloud\LOGOTIPO.JPG") Then
            ' Image.FromStream needs its stream for the image's lifetime, so the picture gets a
            ' separate Bitmap copy and the stream can then be closed.
            Dim IMAGEN As New FileStream("C:\LorleTorCloud\LOGOTIPO.JPG", FileMode.Open, FileAccess.Read)
            Using Imagen_Leida As System.Drawing.Image = System.Drawing.Image.FromStream(IMAGEN)
                Me.Picture_LogoCliente.Image = New System.Drawing.Bitmap(Imagen_Leida)
            End Using
            IMAGEN.Close()
        End If
        ComboBox_Tipo_Filtro.Items.Clear()
        ' These texts must match the Case labels in CreateData_Lista_Clientes exactly; an item
        ' with no matching Case leaves the searched field empty.
        ComboBox_Tipo_Filtro.Items.AddRange(New Object() {"Apellidos y Nombre", "N.I.F", "Teléfono", "Movil", "Email", "Domicilio", "Población", "Provincia"})
        ComboBox_Tipo_Filtro.SelectedIndex = 0
        ' Blank: any operation.
        Combo_Tipo_Operacion.Items.Clear()
        Combo_Tipo_Operacion.Items.AddRange(New Object() {"", "Venta", "Alquiler"})
        Carga_Zonas_y_Grupos(ComboBox_Zona, ComboBox_GrupoCliente)
        Carga_Tipos_de_Inmuebles()
        ' The client fields a column can show instead (Valor_Columna).
        comboCamposGenerico.Items.Clear()
        ' Each text must match a Case in Valor_Columna exactly, for example "N.I.F." with the
        ' final dot; a caption with no matching Case shows an empty column.
        comboCamposGenerico.Items.AddRange(New Object() {"Nombre y Apellidos", "N.I.F.", "Dirección", "Población", "Provincia", "Codigo Postal", "Teléfono", "Fax", "Móvil", "eMail", "Le interesa", "Presupuesto"})
        PrimeraPintada = True
    End Sub

    Private Sub Button_BuscarTodos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_BuscarTodos.Click
        Muestra_Lista(False)
        Listado_Realizado = "LISTAR TODOS"
    End Sub

    Private Sub Button_Aplicar_Filtro_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Aplicar_Filtro.Click
        Muestra_Lista(True)
        Listado_Realizado = "LISTAR ESPECIFICO"
    End Sub

    Private Sub TextBox_Filtro_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox_Filtro.KeyPress
        ' Enter in the filter box runs the search.
        If e.KeyChar = vbCr Then Call Button_Aplicar_Filtro_Click(Button_Aplicar_Filtro, System.EventArgs.Empty)
    End Sub

    Private Sub Muestra_Lista(ByVal Filtrar As Boolean)
        Me.Cursor = Cursors.WaitCursor
        ' CreateData_Lista_Clientes reads the whole client file, so the wait cursor stays on until
        ' the table is built and bound.
        GridControl_Lista_Clientes.DataSource = CreateData_Lista_Clientes(Filtrar)
        Dim _bindingContext As Object = GridControl_Lista_Clientes.DataBindings
        ' Counted after binding, so the label shows the rows the grid actually holds.
        Label1_Numero_Clientes.Text = GridView1.RowCount.ToString
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' The table of the grid: the clients of Clientes01.dat not deleted, in the states checked, last
    ''' record first; with Filtrar, only those that also meet the search's fields (the text in the
    ''' chosen field, the budget range, the operation, the zone, the group and the property types).
    ''' Each GridColumnN shows the field its caption names; Num is the record number.
    ''' </summary>
    Private Function CreateData_Lista_Clientes(ByVal Filtrar As Boolean) As DataTable
        ' The record layout also sets the record length, Len(_E), that FileOpen and the record
        ' count below use.
        Dim _E As New Estructura_Clientes01
        Dim table As New DataTable
        ' Each row gets a fresh Guid as its key, so two identical clients still make two rows; the
        ' record number is kept separately in Num.
        table.PrimaryKey = New DataColumn() {table.Columns.Add("ID", GetType(System.Guid))}
        For i As Integer = 1 To 5
            table.Columns.Add("GridColumn" & i, GetType(System.String))
        Next
        ' Num is the record number as text; the edit button and the SMS list read it back from the
        ' grid.
        table.Columns.Add("Num", GetType(System.String))

        Dim _Dada_a_Buscar As String = TextBox_Filtro.Text.Trim.ToUpper
        Dim Tipos_Buscados As New List(Of String)
        ' Item 0 checked means any property type, and the list stays empty. When it is unchecked,
        ' only the checked items from index 1 on are collected, by their Value.
        If CheckedListBox_Tipos_de_Inmuebles.Items.Count > 0 AndAlso CheckedListBox_Tipos_de_Inmuebles.Items(0).CheckState = CheckState.Unchecked Then
            For i As Integer = 1 To CheckedListBox_Tipos_de_Inmuebles.Items.Count - 1
                If CheckedListBox_Tipos_de_Inmuebles.Items(i).CheckState = CheckState.Checked Then Tipos_Buscados.Add(CheckedListBox_Tipos_de_Inmuebles.Items(i).Value.ToString)
            Next
        End If

        Dim _Handle_File_Clientes As Integer = FreeFile()
        FileOpen(_Handle_File_Clientes, RUTA_LOCAL & "\Data\Clientes01.dat", OpenMode.Random, OpenAccess.ReadWrite, OpenShare.Shared, Len(_E))
        ProgressBarControl1.Properties.Minimum = 0
        ProgressBarControl1.Properties.Maximum = 100
        ' Whole records only: a 1000-byte file with 300-byte records gives 3. An empty file gives
        ' 0, so the loop never runs and the progress division below never sees zero.
        Dim _Total As Long = LOF(_Handle_File_Clientes) \ Len(_E)
        ' Read from the last record down, so the most recent records come first in the grid.
        For _Num_Reg As Long = _Total To 1 Step -1
            FileGet(_Handle_File_Clientes, _E, _Num_Reg)
            ' Percentage done. With 200 records, record 150 gives (200-150)*100\200 = 25.
            ProgressBarControl1.Position = CInt((_Total - _Num_Reg) * 100 \ _Total)

            ' The one-character Borrado of a deleted client holds the first letter of BORRADO_SI.
            Dim _Incluir As Boolean = _E.Borrado <> Mid(BORRADO_SI, 1, 1) AndAlso Estado_Marcado(_E.SITUACION_CLIENTE.Trim)
            ' The search fields are checked only for records that already passed the deleted and
            ' state tests.
            If _Incluir And Filtrar Then
                Dim Campo As String = ""
                ' Matched on the combo's text, so the labels must agree with the items added in
                ' the Load handler.
                Select Case ComboBox_Tipo_Filtro.Text
                    Case "Apellidos y Nombre" : Campo = _E.Nombre_Apellidos
                    Case "N.I.F" : Campo = _E.Nif
                    Case "Teléfono" : Campo = _E.Teléfono
                    Case "Movil" : Campo = _E.Movil
                    Case "Email" : Campo = _E.E_Mail
                    Case "Domicilio" : Campo = _E.Dirección
                    Case "Población" : Campo = _E.Población
                    Case "Provincia" : Campo = _E.Provincia
                End Select
                ' The client's budget range must meet the range searched.
                _Incluir = (_Dada_a_Buscar = "" OrElse InStr(Campo.Trim.ToUpper, _Dada_a_Buscar) > 0) _
                    AndAlso (TextBox_Entre1.Text.Trim = "" OrElse Importe(_E.presupuesto_Hasta) = 0 OrElse Importe(_E.presupuesto_Hasta) >= Importe(TextBox_Entre1.Text)) _
                    AndAlso (TextBox_Entre2.Text.Trim = "" OrElse Importe(_E.presupuesto_Desde) <= Importe(TextBox_Entre2.Text)) _
                    AndAlso InStr(_E.Interesado_En, Combo_Tipo_Operacion.Text.Trim) > 0 _
                    AndAlso (ComboBox_Zona.Text.Trim = "" OrElse _E.Preferencia_Zona.Trim = ComboBox_Zona.Text.Trim) _
                    AndAlso (ComboBox_GrupoCliente.Text.Trim = "" OrElse _E.Grupo_Cliente.Trim = ComboBox_GrupoCliente.Text.Trim)
                ' The client's types are stored joined by "|". With "A|B", a search for B keeps
                ' the client, a search for only C drops it, and a client whose list holds "TO"
                ' passes whatever types are sought.
                If _Incluir And Tipos_Buscados.Count > 0 Then
                    Dim Tipos_Cliente() As String = Split(_E.TipoInmueble_Interesado.Trim, "|")
                    _Incluir = Tipos_Cliente.Contains("TO") OrElse Tipos_Buscados.Any(Function(t) Tipos_Cliente.Contains(t))
                End If
            End If
            If _Incluir Then
                ' Each column's value is chosen by its current caption, so renaming a caption
                ' changes which field that column shows on the next list.
                table.Rows.Add(Guid.NewGuid, Valor_Columna(GridColumn1.Caption, _E), Valor_Columna(GridColumn2.Caption, _E), Valor_Columna(GridColumn3.Caption, _E), _
                               Valor_Columna(GridColumn4.Caption, _E), Valor_Columna(GridColumn5.Caption, _E), _Num_Reg.ToString)
            End If
        Next _Num_Reg
        ' The progress bar returns to 0 once the scan ends.
        FileClose(_Handle_File_Clientes)
        ProgressBarControl1.Position = 0
        Return table
    End Function

    ''' <summary>
    ''' Whether the client's state is one of those checked: Pendientes (still interested), Compraron,
    ''' Alquilados, Descartados (any other state).
    ''' </summary>
    Private Function Estado_Marcado(ByVal Situacion As String) As Boolean
        Dim Estado As Integer
        ' The index must follow the item order in CheckedListBox_EstadoCliente. For example
        ' "Interesado en venta" gives 0, "Compra Inmueble" gives 1, and any other text gives 3.
        ' The caller passes the state already trimmed.
        If Situacion = "" Or Situacion.StartsWith("Interesado") Then
            Estado = 0
        ElseIf Situacion = "Compra Inmueble" Then
            Estado = 1
        ElseIf Situacion = "Alquila Inmueble" Then
            Estado = 2
        Else
            Estado = 3
        End If
        Return CheckedListBox_EstadoCliente.Items(Estado).CheckState = CheckState.Checked
    End Function

    ' The client's field that a column caption names.
    Private Function Valor_Columna(ByVal Titulo As String, ByVal _E As Estructura_Clientes01) As String
        Select Case Titulo
            Case "Nombre y Apellidos" : Return _E.Nombre_Apellidos.Trim
            Case "N.I.F." : Return _E.Nif.Trim
            Case "Dirección" : Return _E.Dirección.Trim
            Case "Población" : Return _E.Población.Trim
            Case "Provincia" : Return _E.Provincia.Trim
            Case "Codigo Postal" : Return _E.Codigo_Postal.Trim
            Case "Teléfono" : Return _E.Teléfono.Trim
            Case "Fax" : Return _E.Fax.Trim
            Case "Móvil" : Return _E.Movil.Trim
            Case "eMail" : Return _E.E_Mail.Trim
            Case "Le interesa" : Return _E.Interesado_En.Trim
            ' A range such as "100000 - 200000", each end trimmed.
            Case "Presupuesto" : Return _E.presupuesto_Desde.Trim & " - " & _E.presupuesto_Hasta.Trim
        End Select
        Return ""
    End Function

    ''' <summary>
    ''' True when the service reports the given client record as in use (blocks of key "C"; see
    ''' Gestión_Propietarios.Revisa_Registro_Propietario).
    ''' </summary>
    Private Function Revisa_Registro_Cliente(ByVal NumReg01 As String) As Boolean
        Dim _Estructura_RegistroUsuario01 As New Estructura_RegistroUsuario
        Dim _Handle_RegistroUsuario = FreeFile()
        ' Record 1 of the registration file holds the current registration number sent to the
        ' service.
        FileOpen(_Handle_RegistroUsuario, "C:\LorleTorCloud\Registro\RegistroUsuario.reg", OpenMode.Random, OpenAccess.ReadWrite, OpenShare.Shared, Len(_Estructura_RegistroUsuario01))
        FileGet(_Handle_RegistroUsuario, _Estructura_RegistroUsuario01, 1)
        FileClose(_Handle_RegistroUsuario)

        Dim _CadenaRecibida As String = ""
        Dim _Servicio_Web_LorleTor As New Servicio_LorleTor.Service1
        _Servicio_Web_LorleTor.Url = URL_Servicios
        Try
            ' Any exception from the service leaves an empty string, so the loop below does not
            ' run and the record counts as free.
            _CadenaRecibida = _Servicio_Web_LorleTor.Revisa_Registro(PEDIDO_NUMERO, CLAVE_LARGA_PEDIDO, _Estructura_RegistroUsuario01.NumeroRegistroActual.ToString.Trim)
        Catch ex As Exception
            _CadenaRecibida = ""
        End Try

        ' The reply is read in 18-character blocks: character 1 is the key and characters 3 to 10
        ' the record number. Both numbers go through Val, so "00000042" equals "42"; a "C" block
        ' with 42 there marks client 42 as in use.
        For _Contador As Integer = 1 To Len(_CadenaRecibida) Step 18
            Dim _Registro As String = Mid(_CadenaRecibida, _Contador, 18)
            If Val(Mid(_Registro, 3, 8)) = Val(NumReg01) And Mid(_Registro, 1, 1) = "C" Then Return True
        Next _Contador
        Return False
    End Function

    Private Sub Button_NuevoCliente_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_NuevoCliente.Click
        Dim Ficha_Cliente01 As New Ficha_Cliente
        ' A number of 0 opens the card as a new client.
        Ficha_Cliente01.Numero_de_Cliente_al_Abrir = 0
        ' Opened to pick a visit's client, the new client is handed to the visit when saved.
        Ficha_Cliente01.Asociando_Cliente_a_Visita = Button_AsociarClientealaVisita.Visible
        ' Cleared before each card is shown, as the edit button also does.
        CLIENTE_NUEVO_GUARDADO = False
        Ficha_Cliente01.StartPosition = FormStartPosition.CenterScreen
        Ficha_Cliente01.Show()
    End Sub

    Private Sub Button_Editar_Seleccionado_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Editar_Seleccionado.Click, GridControl_Lista_Clientes.DoubleClick
        Dim View As DevExpress.XtraGrid.Views.Base.ColumnView = CType(GridControl_Lista_Clientes.MainView, DevExpress.XtraGrid.Views.Base.ColumnView)
        If View.GetSelectedRows.Length = 0 Then Exit Sub
        Me.Cursor = Cursors.WaitCursor
        ' The record number padded to eight digits, for example "42" becomes "00000042", the width
        ' used in the service's blocks.
        Dim Num_Cliente As String = View.GetRowCellDisplayText(View.GetSelectedRows.First, "Num").PadLeft(8, "0")
        ' At most about six one-second waits while the client is in use, then the card opens.
        Dim Intentos As Int32 = 0
        ' The wait ends when the service stops reporting the record, or after six sleeps; the card
        ' opens either way.
        Do While Revisa_Registro_Cliente(Num_Cliente)
            System.Threading.Thread.Sleep(1000)
            Intentos = Intentos + 1
            If Intentos > 5 Then Exit Do
        Loop
        Dim Ficha_Cliente01 As New Ficha_Cliente
        ' Val and CLng turn the padded text back into the record number, for example "00000042"
        ' into 42.
        Ficha_Cliente01.Numero_de_Cliente_al_Abrir = CLng(Val(Num_Cliente))
        CLIENTE_NUEVO_GUARDADO = False
        Ficha_Cliente01.StartPosition = FormStartPosition.CenterScreen
        Ficha_Cliente01.Show()
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub Button_CerrarBusqueda_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_CerrarBusqueda.Click
        Me.Close()
    End Sub

    Private Sub Picture_Impresora_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Picture_Impresora.Click
        GridControl_Lista_Clientes.Print()
    End Sub

    ''' <summary>
    ''' Hands the listed clients to the SMS program (001) in the list it reads on starting,
    ''' C:\LorleTorCloud\Envio_SMS\Lista_SMS.Dat: one Lista_SMS_Estructura a client, his record number
    ''' and the type "CLIENTE"; then starts it from this program's folder.
    ''' </summary>
    Private Sub SimpleButton_EnviarSMS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton_EnviarSMS.Click
        If GridView1.RowCount = 0 Then Exit Sub
        Dim SMS As New Lista_SMS_Estructura
        If Not Directory.Exists("C:\LorleTorCloud\Envio_SMS") Then Directory.CreateDirectory("C:\LorleTorCloud\Envio_SMS")
        ' The old file is deleted so that a shorter list leaves no records behind from an earlier,
        ' longer one.
        If File.Exists("C:\LorleTorCloud\Envio_SMS\Lista_SMS.Dat") Then File.Delete("C:\LorleTorCloud\Envio_SMS\Lista_SMS.Dat")
        Dim Fichero As Integer = FreeFile()
        FileOpen(Fichero, "C:\LorleTorCloud\Envio_SMS\Lista_SMS.Dat", OpenMode.Random, OpenAccess.ReadWrite, OpenShare.Shared, Len(SMS))
        ' Rows are written in the grid's current order; random-file records start at 1, hence Fila
        ' + 1.
        For Fila As Integer = 0 To GridView1.RowCount - 1
            ' Num is the unpadded record number as the grid shows it.
            SMS.Numero = GridView1.GetRowCellDisplayText(Fila, "Num")
            SMS.Typo = "CLIENTE"
            FilePut(Fichero, SMS, Fila + 1)
        Next
        FileClose(Fichero)
        ' Started without waiting for it; the SMS program reads the file written above.
        Process.Start(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "EnviodeSMSLorleTor.exe"))
    End Sub

#Region "Modificar el campo de una columna"
    ' A click on a column's caption shows, for two seconds, the button that offers the other fields.
    Private Sub GridView1_MouseDown(ByVal sender As Object, ByVal e As MouseEventArgs) Handles GridView1.MouseDown
        Dim Posicion_Columna_X_Actual As Int32 = 0
        Dim ancho_CeldaAux As Int32 = 0
        ' Only clicks in the top 20 pixels, taken as the caption band, count.
        If e.Y >= 20 Then Exit Sub
        ' Visible widths are added up until the total passes the click. With widths 100 and 150
        ' and X = 120, column 1 is hit, its left edge is 100 and its width 150. A click past the
        ' last column finds nothing, so the previous column choice is kept and the width is 0.
        For i As Integer = 0 To GridView1.Columns.Count - 1
            Posicion_Columna_X_Actual = Posicion_Columna_X_Actual + GridView1.Columns(i).VisibleWidth
            If e.X < Posicion_Columna_X_Actual Then
                Posicion_Columna_X_Actual = Posicion_Columna_X_Actual - GridView1.Columns(i).VisibleWidth
                ancho_CeldaAux = GridView1.Columns(i).VisibleWidth
                NombreColumnaModificar = GridView1.Columns(i).Caption
                NumeroColumnaModificar = i
                Exit For
            End If
        Next
        Button_ModificarColumna.Left = Posicion_Columna_X_Actual + GridControl_Lista_Clientes.Left
        ' Placed just under the caption band and over the same width as the clicked column.
        Button_ModificarColumna.Top = GridControl_Lista_Clientes.Location.Y + 20
        Button_ModificarColumna.Width = ancho_CeldaAux
        Button_ModificarColumna.Height = 18
        Button_ModificarColumna.Visible = True
        ' The timer hides the button again if it is not clicked first.
        Timer_ModificarColumna.Enabled = True
    End Sub

    Private Sub Timer_ModificarColumna_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer_ModificarColumna.Tick
        ' Disabled on its first tick, so each click on a caption gets one tick.
        Timer_ModificarColumna.Enabled = False
        Button_ModificarColumna.Visible = False
    End Sub

    Private Sub Button_ModificarColumna_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_ModificarColumna.Click
        Button_ModificarColumna.Visible = False
        comboCamposGenerico.Location = New Point(Button_ModificarColumna.Left, Button_ModificarColumna.Top)
        comboCamposGenerico.Width = Button_ModificarColumna.Width
        ' Setting SelectedIndex raises SelectedIndexChanged; with NoModifica set, the handler
        ' returns before renaming anything. A caption that is not in the list gives IndexOf -1 and
        ' no selection.
        NoModifica = True
        comboCamposGenerico.SelectedIndex = comboCamposGenerico.Items.IndexOf(NombreColumnaModificar)
        NoModifica = False
        comboCamposGenerico.Visible = True
        comboCamposGenerico.BringToFront()
    End Sub

    ' The column takes the chosen field's caption and the last list is made again to show it.
    Private Sub comboCamposGenerico_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles comboCamposGenerico.SelectedIndexChanged
        If NoModifica = True Then Exit Sub
        ' Only the caption changes here; the values come from Valor_Columna on the next list.
        GridView1.Columns(NumeroColumnaModificar).Caption = comboCamposGenerico.Text
        comboCamposGenerico.Visible = False
        If Listado_Realizado <> "" Then Muestra_Lista(Listado_Realizado = "LISTAR ESPECIFICO")
    End Sub
#End Region

End Class
