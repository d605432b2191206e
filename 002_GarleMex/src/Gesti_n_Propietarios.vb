''' <summary>
''' Lets the user list, search, open, create and delete property owners kept in a fixed-length
''' random-access data file, and shows the properties linked to the chosen owner from a second file
''' of the same kind. The listing methods scan each file from the last record down, skip records
''' flagged as deleted, and fill a DataTable whose Num column carries the record number. That
''' number, padded to eight digits, is the key that every other action passes to the owner or
''' property card, the property lookup or the web service. Before opening a record, and after
''' deleting one, the form asks the web service whether the record is reported in use and waits up
''' to about six seconds for it to clear. A public flag set before the form loads switches it into a
''' mode where the user only picks an owner, whose number is handed back through a shared variable.
''' </summary>
Public Class Gestión_Propietarios
    Dim Listado_Realizado As String = ""
    ''' <summary>
    ''' Must be set before the form loads, because Load reads it. While True, the listing and
    ''' row-change handlers keep the edit, new-property and delete buttons hidden.
    ''' </summary>
    Public Agregar_Propietario_a_Inmueble As Boolean = False
    Public Numero_Inmueble_para_Agregar As Integer = 0
    ''' <summary>
    ''' Set at the end of Load and cleared by the first Paint, so the filter box receives focus
    ''' exactly once, after the form is on screen.
    ''' </summary>
    Dim PrimeraPintada As Boolean = False

    ''' <summary>
    ''' Loads the logo from a fixed path, fills the filter choices and, in pick mode, sets up the
    ''' buttons and lists every owner at once.
    ''' </summary>
    Private Sub Gestión_Propietarios_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        If IO.File.Exists("C:\LorleTorCloud\LOGOTIPO.JPG") Then
            Dim IMAGEN As New System.IO.FileStream("C:\LorleTorCloud\LOGOTIPO.JPG", IO.FileMode.Open, IO.FileAccess.Read)
            ' The image is copied into a new Bitmap so it no longer depends on the stream, which
            ' lets the stream be closed just after; an image made by FromStream alone needs its
            ' stream kept open.
            Using Imagen_Leida As System.Drawing.Image = System.Drawing.Image.FromStream(IMAGEN)
                Me.Picture_LogoCliente.Image = New System.Drawing.Bitmap(Imagen_Leida)
            End Using
            IMAGEN.Close()
        End If

        Me.ComboBox_Tipo_Filtro.Items.Clear()
        Me.ComboBox_Tipo_Filtro.Items.Add("Apellidos y Nombre")
        Me.ComboBox_Tipo_Filtro.Items.Add("N.I.F")
        Me.ComboBox_Tipo_Filtro.Items.Add("Teléfono")
        Me.ComboBox_Tipo_Filtro.Items.Add("Movil")
        Me.ComboBox_Tipo_Filtro.Items.Add("Email")
        Me.ComboBox_Tipo_Filtro.Items.Add("Domicilio")
        Me.ComboBox_Tipo_Filtro.Items.Add("Población")
        Me.ComboBox_Tipo_Filtro.Items.Add("Provincia")
        ' Index 0 makes "Apellidos y Nombre" the default. The filtered search compares the combo
        ' text against these exact strings, so renaming an entry here needs the same change there.
        Me.ComboBox_Tipo_Filtro.SelectedIndex = 0

        If Agregar_Propietario_a_Inmueble = True Then
            Me.SimpleButton_BorraPropietario.Visible = False
            Me.Button_NuevoInmueblePropietario.Visible = False
            Me.Button_Editar_Seleccionado.Visible = False
            Me.Button_Agergar_a_Inmueble.Visible = True
            ' Lists all owners straight away so the user can pick one without searching first.
            Call Button_BuscarTodos_Click(Button_BuscarTodos, System.EventArgs.Empty)
        End If

        ' Focus is not given here because the form is not yet visible; the Paint handler does it.
        PrimeraPintada = True
    End Sub

    ''' <summary>
    ''' Rebuilds the owner grid with every owner not flagged as deleted and adjusts the controls to
    ''' whether any were found.
    ''' </summary>
    Private Sub Button_BuscarTodos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_BuscarTodos.Click
        Me.Cursor = Cursors.WaitCursor

        Dim _Data As DataTable = CreateData_Lista_Todos_los_Propietarios()
        Me.GridControl_Lista_Propietarios.DataSource = _Data
        Dim _bindingContext As Object = Me.GridControl_Lista_Propietarios.DataBindings

        Me.Cursor = Cursors.Default
        ' With no owners, the property grid and the buttons that act on an owner are hidden.
        ' Otherwise they are shown, except that the edit and new-property buttons stay hidden in
        ' pick mode.
        If Me.GridView1.RowCount = 0 Then
            Me.GridControl_Lista_InmueblesPropietarios.Visible = False
            Me.Button_Editar_Seleccionado.Visible = False
            Me.PictureBox_Flecha.Visible = False
            Me.Button_NuevoInmueblePropietario.Visible = False
        Else
            Me.GridControl_Lista_InmueblesPropietarios.Visible = True
            Me.Button_Editar_Seleccionado.Visible = Not Agregar_Propietario_a_Inmueble
            Me.PictureBox_Flecha.Visible = True
            Me.Button_NuevoInmueblePropietario.Visible = Not Agregar_Propietario_a_Inmueble
        End If

        ' For example, 12 owners give the caption "12 Propietarios".
        Me.GridView1.ViewCaption = Me.GridView1.RowCount.ToString + " Propietarios"
        Listado_Realizado = "LISTAR TODOS"
    End Sub

    ''' <summary>
    ''' Reads every record of the owners file and returns the non-deleted ones as rows, highest
    ''' record number first, while advancing the progress bar.
    ''' </summary>
    Private Function CreateData_Lista_Todos_los_Propietarios() As DataTable
        Dim _Num_Reg As Long
        Dim _Reg_por_Ciento As Integer, _Mostrar_Barras As Integer, _Veces_por_ciento As Integer
        Dim _E As New Estructura_Propietario01

        Dim _File_Propietarios As String = RUTA_LOCAL + "\Data\Propietarios01.dat"

        Dim _Handle_File_Propietarios As Integer = FreeFile()
        FileClose(_Handle_File_Propietarios)
        ' Random mode with the record length taken from the structure lets FileGet address record
        ' n directly. The file's byte length divided by that length gives the record count.
        FileOpen(_Handle_File_Propietarios, _File_Propietarios, OpenMode.Random, OpenAccess.ReadWrite, OpenShare.Shared, Len(_E))
        Dim table As New DataTable
        table.Clear()
        ' ID is a fresh Guid per row and serves only as the primary key; the owner's identity
        ' travels in the Num column.
        table.PrimaryKey = New DataColumn() {table.Columns.Add("ID", GetType(System.Guid))}
        table.Columns.Add("Nombre_Apellidos", GetType(System.String))
        table.Columns.Add("NIF_CIF", GetType(System.String))
        table.Columns.Add("Telefono", GetType(System.String))
        table.Columns.Add("EMail", GetType(System.String))
        table.Columns.Add("Num", GetType(System.String))

        Dim _Sub_Elemento_lista(5) As String

        Me.ProgressBarControl1.Properties.Minimum = 0
        Me.ProgressBarControl1.Properties.Maximum = 100

        ' This is the number of records per percent of progress. For example, 2,500 records give
        ' 25, so the bar moves one step every 25 records. Under 100 records it is 0, the counter
        ' below never equals it, and the bar stays at zero for the whole scan.
        _Mostrar_Barras = CInt(Int(LOF(_Handle_File_Propietarios) / Len(_E) / 100))
        _Veces_por_ciento = 0
        _Reg_por_Ciento = 0

        Me.ProgressBarControl1.Position = _Reg_por_Ciento

        ' Walks from the last record down to record 1, so higher record numbers come first in the
        ' grid. An empty file gives a start of 0 and the loop body never runs.
        For _Num_Reg = CLng(LOF(_Handle_File_Propietarios) / Len(_E)) To 1 Step -1
            FileGet(_Handle_File_Propietarios, _E, _Num_Reg)

            _Veces_por_ciento += 1
            If _Veces_por_ciento = _Mostrar_Barras Then
                _Veces_por_ciento = 0
                _Reg_por_Ciento += 1
                ' Rounding the step size down can produce more steps than 100: 250 records give a
                ' step of 2 and 125 steps. The cap keeps the position inside the bar's range.
                If _Reg_por_Ciento > 100 Then
                    _Reg_por_Ciento = 100
                End If
                Me.ProgressBarControl1.Position = _Reg_por_Ciento
                Me.ProgressBarControl1.Refresh()
                ' DoEvents lets the bar repaint and keeps the window responsive during a long
                ' scan.
                Application.DoEvents()
            End If

            ' Records flagged BORRADO_SI are soft-deleted and skipped; they keep their slot, so
            ' the other records' numbers never shift.
            If _E.BORRADO <> BORRADO_SI Then
                ' Num holds the 1-based record number as text; the other handlers pad it to eight
                ' digits to address this same record again.
                table.Rows.Add(Guid.NewGuid, _E.Nombre_Apellidos.Trim, _E.Nif.Trim, _E.Teléfono.Trim, _E.E_Mail, _Num_Reg.ToString)
            End If
        Next _Num_Reg
        ' Resets the bar so it shows empty between scans.
        Me.ProgressBarControl1.Position = 0
        Me.ProgressBarControl1.Refresh()
        Application.DoEvents()

        FileClose(_Handle_File_Propietarios)

        Return table
    End Function

    ''' <summary>
    ''' Runs the same reverse scan as the full listing, but keeps only records whose field, chosen
    ''' in the filter combo, contains the filter text.
    ''' </summary>
    Private Function CreateData_Lista_Propietarios_Específicos() As DataTable
        Dim _Dada_a_Buscar As String = "" ' Este campo puede ser el nombre o apellidos, el teléfono, el NIF, etc...etc
        Dim _Num_Reg As Long
        Dim _Incluir As Boolean
        Dim _Reg_por_Ciento As Integer, _Mostrar_Barras As Integer, _Veces_por_ciento As Integer
        Dim _E As New Estructura_Propietario01

        Dim _File_Propietarios As String = RUTA_LOCAL + "\Data\Propietarios01.dat"

        Dim _Handle_File_Propietarios As Integer = FreeFile()
        FileClose(_Handle_File_Propietarios)
        FileOpen(_Handle_File_Propietarios, _File_Propietarios, OpenMode.Random, OpenAccess.ReadWrite, OpenShare.Shared, Len(_E))
        Dim table As New DataTable
        table.Clear()
        table.PrimaryKey = New DataColumn() {table.Columns.Add("ID", GetType(System.Guid))}
        table.Columns.Add("Nombre_Apellidos", GetType(System.String))
        table.Columns.Add("NIF_CIF", GetType(System.String))
        table.Columns.Add("Telefono", GetType(System.String))
        table.Columns.Add("EMail", GetType(System.String))
        table.Columns.Add("Num", GetType(System.String))

        Dim _Sub_Elemento_lista(5) As String

        Me.ProgressBarControl1.Properties.Minimum = 0
        Me.ProgressBarControl1.Properties.Maximum = 100

        _Mostrar_Barras = CInt(Int(LOF(_Handle_File_Propietarios) / Len(_E) / 100))
        _Veces_por_ciento = 0
        _Reg_por_Ciento = 0

        Me.ProgressBarControl1.Position = _Reg_por_Ciento

        _Dada_a_Buscar = ""
        ' Both the search text and each field are upper-cased, which makes the match
        ' case-insensitive; for example, "calle" finds a Domicilio stored as "Calle Mayor".
        _Dada_a_Buscar = Me.TextBox_Filtro.Text.Trim.ToUpper

        For _Num_Reg = CLng(LOF(_Handle_File_Propietarios) / Len(_E)) To 1 Step -1
            FileGet(_Handle_File_Propietarios, _E, _Num_Reg)

            _Veces_por_ciento += 1
            If _Veces_por_ciento = _Mostrar_Barras Then
                _Veces_por_ciento = 0
                _Reg_por_Ciento += 1
                If _Reg_por_Ciento > 100 Then
                    _Reg_por_Ciento = 100
                End If
                Me.ProgressBarControl1.Position = _Reg_por_Ciento
                Me.ProgressBarControl1.Refresh()
                Application.DoEvents()
            End If

            If _E.BORRADO <> BORRADO_SI Then
                _Incluir = False
                ' Each case tests one field. InStr returns the 1-based position of the text or 0,
                ' so a match anywhere in the field includes the record, not only a prefix match. A
                ' combo text that matches no case leaves _Incluir False and excludes the record.
                Select Case Me.ComboBox_Tipo_Filtro.Text.Trim
                    Case "Apellidos y Nombre"
                        If InStr(_E.Nombre_Apellidos.Trim.ToUpper, _Dada_a_Buscar) > 0 Then
                            _Incluir = True
                        End If

                    Case "N.I.F"
                        If InStr(_E.Nif.Trim.ToUpper, _Dada_a_Buscar) > 0 Then
                            _Incluir = True
                        End If

                    Case "Teléfono"
                        If InStr(_E.Teléfono.Trim.ToUpper, _Dada_a_Buscar) > 0 Then
                            _Incluir = True
                        End If

                    Case "Movil"
                        If InStr(_E.Movil.Trim.ToUpper, _Dada_a_Buscar) > 0 Then
                            _Incluir = True
                        End If

                    Case "Email"
                        If InStr(_E.E_Mail.Trim.ToUpper, _Dada_a_Buscar) > 0 Then
                            _Incluir = True
                        End If

                    Case "Domicilio"
                        If InStr(_E.Dirección.Trim.ToUpper, _Dada_a_Buscar) > 0 Then
                            _Incluir = True
                        End If

                    Case "Población"
                        If InStr(_E.Población.Trim.ToUpper, _Dada_a_Buscar) > 0 Then
                            _Incluir = True
                        End If

                    Case "Provincia"
                        If InStr(_E.Provincia.Trim.ToUpper, _Dada_a_Buscar) > 0 Then
                            _Incluir = True
                        End If
                End Select
                If _Incluir = True Then
                    ' Rows carry the same columns as the full listing whichever field was
                    ' searched, so a match on Provincia, for instance, shows no province column.
                    table.Rows.Add(Guid.NewGuid, _E.Nombre_Apellidos.Trim, _E.Nif.Trim, _E.Teléfono.Trim, _E.E_Mail, _Num_Reg.ToString)
                End If
            End If
        Next _Num_Reg

        Me.ProgressBarControl1.Position = 0
        Me.ProgressBarControl1.Refresh()
        Application.DoEvents()

        FileClose(_Handle_File_Propietarios)

        Return table
    End Function

    ''' <summary>
    ''' Returns the non-deleted properties whose owner reference contains the given owner number,
    ''' using the same reverse scan and progress handling as the owner listings.
    ''' </summary>
    Private Function CreateData_Lista_Todos_los_Inmuebles_del_Propietario(ByVal Propietario01 As String) As DataTable
        Dim _RG As New GarleMex.Modulo_Inmuebles.Estructura_Inmueble01
        Dim _Num_Reg As Long

        Dim _Reg_por_Ciento As Integer, _Mostrar_Barras As Integer, _Veces_por_ciento As Integer

        Dim _File_Path01 As String = RUTA_LOCAL + "\Data\Inmuebles01.dat"

        Dim _Handle_File01 As Integer = FreeFile()
        FileClose(_Handle_File01)
        FileOpen(_Handle_File01, _File_Path01, OpenMode.Random, OpenAccess.ReadWrite, OpenShare.Shared, Len(_RG))

        Dim table As New DataTable
        table.Clear()
        table.PrimaryKey = New DataColumn() {table.Columns.Add("ID", GetType(System.Guid))}
        table.Columns.Add("FechaAlta", GetType(System.String))
        table.Columns.Add("SituacionInmueble", GetType(System.String))
        table.Columns.Add("TipoInmueble", GetType(System.String))
        table.Columns.Add("ImporteVenta", GetType(System.String))
        table.Columns.Add("ImporteAlquiler", GetType(System.String))
        table.Columns.Add("ReferenciaInmueble", GetType(System.String))
        table.Columns.Add("NumInmueble", GetType(System.String))

        Dim _Sub_Elemento_lista(5) As String

        Me.ProgressBarControl1.Properties.Minimum = 0
        Me.ProgressBarControl1.Properties.Maximum = 100

        _Mostrar_Barras = CInt(Int(LOF(_Handle_File01) / Len(_RG) / 100))
        _Veces_por_ciento = 0
        _Reg_por_Ciento = 0

        Me.ProgressBarControl1.Position = _Reg_por_Ciento

        For _Num_Reg = CLng(LOF(_Handle_File01) / Len(_RG)) To 1 Step -1
            FileGet(_Handle_File01, _RG, _Num_Reg)

            _Veces_por_ciento += 1
            If _Veces_por_ciento = _Mostrar_Barras Then
                _Veces_por_ciento = 0
                _Reg_por_Ciento += 1
                If _Reg_por_Ciento > 100 Then
                    _Reg_por_Ciento = 100
                End If
                Me.ProgressBarControl1.Position = _Reg_por_Ciento
                Me.ProgressBarControl1.Refresh()
                Application.DoEvents()
            End If

            If _RG.BORRADO <> BORRADO_SI Then
                ' InStr makes this a containment test, not an equality test. The callers pad the
                ' owner number to eight digits, so "00000037" matches any reference that contains
                ' those eight characters.
                If InStr(_RG.REFERENCIA_PROPIETARIO.Trim, Propietario01) > 0 Then
                    ' NumInmueble keeps the property's record number, which the edit action later
                    ' pads and opens.
                    table.Rows.Add(Guid.NewGuid, _RG.Fecha_de_Alta_Inmueble.Trim, _RG.Situación_del_Inmueble.Trim, _
                                   _RG.Tipo_Inmueble.Trim, _RG.Ventas_Importe_Total.Trim, _RG.Alquiler_Importe_General.Trim, _
                                   _RG.REFERENCIA_INMOBILIARIA.Trim, _Num_Reg.ToString)
                End If
            End If
        Next _Num_Reg

        Me.ProgressBarControl1.Position = 0
        Me.ProgressBarControl1.Refresh()
        Application.DoEvents()
        FileClose(_Handle_File01)

        Return table
    End Function

    ''' <summary>
    ''' Each time the focused owner changes, reloads that owner's properties into the second grid
    ''' and sets which buttons can be used.
    ''' </summary>
    Private Sub GridView1_FocusedRowChanged(ByVal sender As System.Object, ByVal e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles GridView1.FocusedRowChanged
        Dim COLUMNA_cc As DevExpress.XtraGrid.Views.Base.ColumnView
        COLUMNA_cc = Me.GridControl_Lista_Propietarios.MainView
        Dim _NumRegistro As String, _NombrePropietario As String

        Dim RefColumn1 As Integer
        ' With nothing selected, for example in an empty grid, the property grid is left as it
        ' was.
        If COLUMNA_cc.GetSelectedRows.Length = 0 Then
            Exit Sub
        End If
        RefColumn1 = COLUMNA_cc.GetSelectedRows.First

        ' Padding turns a record number such as "37" into "00000037", the form the properties
        ' lookup searches for.
        _NumRegistro = COLUMNA_cc.GetRowCellDisplayText(RefColumn1, "Num").PadLeft(8, "0")
        _NombrePropietario = COLUMNA_cc.GetRowCellDisplayText(RefColumn1, "Nombre_Apellidos")

        Me.Cursor = Cursors.WaitCursor
        Dim _Data As DataTable = CreateData_Lista_Todos_los_Inmuebles_del_Propietario(_NumRegistro)
        Me.GridControl_Lista_InmueblesPropietarios.DataSource = _Data
        Dim _bindingContext As Object = Me.GridControl_Lista_InmueblesPropietarios.DataBindings
        Me.Cursor = Cursors.Default

        ' Editing needs at least one property in the second grid; creating a property for the
        ' owner is always enabled.
        If Me.GridView2.RowCount = 0 Then
            Me.Button_Editar_Seleccionado.Enabled = False
            Me.Button_NuevoInmueblePropietario.Enabled = True
        Else
            Me.Button_Editar_Seleccionado.Enabled = True
            Me.Button_NuevoInmueblePropietario.Enabled = True
        End If

        ' In pick mode these buttons stay hidden whatever the lookup found.
        If Agregar_Propietario_a_Inmueble = True Then
            Me.SimpleButton_BorraPropietario.Visible = False
            Me.Button_NuevoInmueblePropietario.Visible = False
            Me.Button_Editar_Seleccionado.Visible = False
        End If

        Me.GridView2.ViewCaption = "Inmuebles del Propietario :  " + _NombrePropietario

    End Sub

    ''' <summary>
    ''' Opens the card of the property selected in the second grid, after waiting briefly for it to
    ''' stop being reported in use.
    ''' </summary>
    Private Sub Button_Editar_Seleccionado_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Editar_Seleccionado.Click
        Dim _segundos As Integer = 0
        If Me.GridView2.RowCount = 0 Then Return

        Me.Cursor = Cursors.WaitCursor

        Dim _NumRegistro As String
        Dim COLUMNA_cc As DevExpress.XtraGrid.Views.Base.ColumnView
        COLUMNA_cc = Me.GridControl_Lista_InmueblesPropietarios.MainView
        Dim RefColumn1 As Integer
        If COLUMNA_cc.GetSelectedRows.Length = 0 Then
            Me.Cursor = Cursors.Default
            Exit Sub
        End If
        RefColumn1 = COLUMNA_cc.GetSelectedRows.First

        ' For example, record 5 becomes "00000005". That value is both checked with the web
        ' service and passed to the card as its reference.
        _NumRegistro = COLUMNA_cc.GetRowCellDisplayText(RefColumn1, "NumInmueble").PadLeft(8, "0")

        ' Polls once a second. _segundos is checked after it is incremented, so the loop gives up
        ' after six waits and the card opens even if the property is still reported in use. Each
        ' pass makes a web service call on the UI thread.
        While Revisa_Registro_Inmueble(_NumRegistro) = True
            System.Threading.Thread.Sleep(1000)
            _segundos += 1
            If _segundos > 5 Then Exit While
        End While

        Dim Ficha_Inmueble01 As New Ficha_Inmueble
        Ficha_Inmueble01.referencia_seleccionada = _NumRegistro
        ' Clears the shared new-property flag before the card opens. The card is shown modeless
        ' with Show, so this method returns at once.
        INMUEBLE_NUEVO_GUARDADO = False
        Ficha_Inmueble01.StartPosition = FormStartPosition.CenterScreen
        Ficha_Inmueble01.Show()
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Asks the web service which records are in use for this installation and returns True if a
    ''' property record with the given number is among them; a failed call counts as not in use.
    ''' </summary>
    Private Function Revisa_Registro_Inmueble(ByVal NumReg01 As String) As Boolean
        Dim _Estructura_RegistroUsuario01 As New Estructura_RegistroUsuario
        Dim _NumRegistroQuehicieronLosDeLorletor As String
        Dim _Fichero_RegistroUsuario As String = "C:\LorleTorCloud\Registro\RegistroUsuario.reg"
        Dim _Handle_RegistroUsuario = FreeFile()
        FileClose(_Handle_RegistroUsuario)
        FileOpen(_Handle_RegistroUsuario, _Fichero_RegistroUsuario, OpenMode.Random, OpenAccess.ReadWrite, OpenShare.Shared, Len(_Estructura_RegistroUsuario01))
        ' Record 1 of the registration file holds the number that identifies this installation to
        ' the service.
        FileGet(_Handle_RegistroUsuario, _Estructura_RegistroUsuario01, 1)
        FileClose(_Handle_RegistroUsuario)
        _NumRegistroQuehicieronLosDeLorletor = _Estructura_RegistroUsuario01.NumeroRegistroActual.ToString
        Dim _LongitudNumeroRegistro As Long = Val(_NumRegistroQuehicieronLosDeLorletor)

        Dim _NumReg As String
        Dim _CadenaRecibida As String = ""
        Dim _Registro As String

        Dim _Llave As String
        Dim _Estado As String
        Dim _Contador As Integer
        Dim _Servicio_Web_LorleTor As New Servicio_LorleTor.Service1
        _Servicio_Web_LorleTor.Url = URL_Servicios
        Try
            _CadenaRecibida = _Servicio_Web_LorleTor.Revisa_Registro(PEDIDO_NUMERO, CLAVE_LARGA_PEDIDO, _NumRegistroQuehicieronLosDeLorletor.Trim)

        Catch ex As Exception
            ' A failed call leaves the reply empty, so the loop below never runs and the result is
            ' False.
            _CadenaRecibida = ""

        End Try

        Dim _EstaEnUso As Boolean = False
        ' The reply is a run of 18-character entries: character 1 is a kind letter, character 2 a
        ' state, and characters 3 to 10 a record number. For example, a 36-character reply gives
        ' entries starting at positions 1 and 19.
        For _Contador = 1 To Len(_CadenaRecibida) Step 18
            _Registro = Mid(_CadenaRecibida, _Contador, 18)
            _Llave = Mid(_Registro, 1, 1)
            _Estado = Mid(_Registro, 2, 1)
            _NumReg = Mid(_Registro, 3, 8)
            Dim _Numeroregistro As Integer = Val(_NumReg)

            ' Numbers are compared as values, so "00000005" and "5" match. Only entries of kind
            ' "I" count here; the owner check uses "P".
            If _Numeroregistro = Val(NumReg01) And _Llave = "I" Then
                _EstaEnUso = True
            End If
        Next _Contador

        Return _EstaEnUso
    End Function
    ''' <summary>
    ''' Performs the same in-use check as for properties, but matches entries of kind "P". It is
    ''' used before opening an owner and after deleting one.
    ''' </summary>
    Private Function Revisa_Registro_Propietario(ByVal NumReg01 As String) As Boolean
        Dim _Estructura_RegistroUsuario01 As New Estructura_RegistroUsuario
        Dim _NumRegistroQuehicieronLosDeLorletor As String
        Dim _Fichero_RegistroUsuario As String = "C:\LorleTorCloud\Registro\RegistroUsuario.reg"
        Dim _Handle_RegistroUsuario = FreeFile()
        FileClose(_Handle_RegistroUsuario)
        FileOpen(_Handle_RegistroUsuario, _Fichero_RegistroUsuario, OpenMode.Random, OpenAccess.ReadWrite, OpenShare.Shared, Len(_Estructura_RegistroUsuario01))
        FileGet(_Handle_RegistroUsuario, _Estructura_RegistroUsuario01, 1)
        FileClose(_Handle_RegistroUsuario)
        _NumRegistroQuehicieronLosDeLorletor = _Estructura_RegistroUsuario01.NumeroRegistroActual.ToString
        Dim _LongitudNumeroRegistro As Long = Val(_NumRegistroQuehicieronLosDeLorletor)

        Dim _NumReg As String
        Dim _CadenaRecibida As String = ""
        Dim _Registro As String

        Dim _Llave As String
        Dim _Estado As String
        Dim _Contador As Integer
        Dim _Servicio_Web_LorleTor As New Servicio_LorleTor.Service1
        _Servicio_Web_LorleTor.Url = URL_Servicios
        Try
            _CadenaRecibida = _Servicio_Web_LorleTor.Revisa_Registro(PEDIDO_NUMERO, CLAVE_LARGA_PEDIDO, _NumRegistroQuehicieronLosDeLorletor.Trim)

        Catch ex As Exception
            _CadenaRecibida = ""

        End Try

        Dim _EstaEnUso As Boolean = False
        For _Contador = 1 To Len(_CadenaRecibida) Step 18
            _Registro = Mid(_CadenaRecibida, _Contador, 18)
            _Llave = Mid(_Registro, 1, 1)
            _Estado = Mid(_Registro, 2, 1)
            _NumReg = Mid(_Registro, 3, 8)
            Dim _Numeroregistro As Integer = Val(_NumReg)

            ' Only owner entries count; a property entry with the same record number is ignored.
            If _Numeroregistro = Val(NumReg01) And _Llave = "P" Then
                _EstaEnUso = True
            End If
        Next _Contador

        Return _EstaEnUso
    End Function

    ''' <summary>
    ''' Double-clicking a property does what the edit button does, including its empty-grid and
    ''' selection checks.
    ''' </summary>
    Private Sub GridControl_Lista_InmueblesPropietarios_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles GridControl_Lista_InmueblesPropietarios.DoubleClick
        Call Button_Editar_Seleccionado_Click(Button_Editar_Seleccionado, System.EventArgs.Empty)
    End Sub

    Private Sub Button_CerrarBusqueda_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_CerrarBusqueda.Click
        ' Hides the form instead of closing it, so the instance and its current listing remain for
        ' the next time it is shown.
        Me.Hide()
    End Sub

    ''' <summary>
    ''' Opens the card of the selected owner after waiting for it to stop being reported in use.
    ''' </summary>
    Private Sub SimpleButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton1.Click

        If Me.GridView1.RowCount = 0 Then Return

        Me.Cursor = Cursors.WaitCursor
        Dim _NumRegistro As String
        Dim COLUMNA_cc As DevExpress.XtraGrid.Views.Base.ColumnView
        COLUMNA_cc = Me.GridControl_Lista_Propietarios.MainView
        Dim RefColumn1 As Integer
        If COLUMNA_cc.GetSelectedRows.Length = 0 Then
            Me.Cursor = Cursors.Default
            Exit Sub
        End If
        RefColumn1 = COLUMNA_cc.GetSelectedRows.First

        _NumRegistro = COLUMNA_cc.GetRowCellDisplayText(RefColumn1, "Num").PadLeft(8, "0")

        Dim _segundos As Integer = 0
        ' Uses the same bounded wait of six seconds at most; the card opens even if the owner is
        ' still reported in use.
        While Revisa_Registro_Propietario(_NumRegistro) = True
            System.Threading.Thread.Sleep(1000)
            _segundos += 1
            If _segundos > 5 Then Exit While
        End While

        Dim Ficha_Propietario01 As New Ficha_Propietario
        ' The card receives the number both as a value ("00000037" gives 37) and as padded text
        ' for its label.
        Ficha_Propietario01.Numero_de_Propietario_al_Abrir = Val(_NumRegistro)
        Ficha_Propietario01.Label_NumPropietario.Text = _NumRegistro
        Ficha_Propietario01.StartPosition = FormStartPosition.CenterScreen
        Ficha_Propietario01.Show()
        Me.Cursor = Cursors.Default

    End Sub

    ''' <summary>
    ''' Double-clicking an owner opens its card, the same as SimpleButton1.
    ''' </summary>
    Private Sub GridControl_Lista_Propietarios_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles GridControl_Lista_Propietarios.DoubleClick
        Call SimpleButton1_Click(SimpleButton1, System.EventArgs.Empty)
    End Sub

    ''' <summary>
    ''' Runs the filtered listing. An empty filter is refused with a message and the focus returns
    ''' to the box, so no search runs.
    ''' </summary>
    Private Sub Button_Aplicar_Filtro_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Aplicar_Filtro.Click
        If Me.TextBox_Filtro.Text.Trim = "" Then
            MsgBox("Ponga el dato por el que desea buscar propietarios", MsgBoxStyle.Information, "Faltan Datos de Busqueda")
            Me.TextBox_Filtro.Focus()
            Exit Sub
        End If

        Me.Cursor = Cursors.WaitCursor


        Dim _Data As DataTable = CreateData_Lista_Propietarios_Específicos()
        Me.GridControl_Lista_Propietarios.DataSource = _Data
        Dim _bindingContext As Object = Me.GridControl_Lista_Propietarios.DataBindings

        Me.Cursor = Cursors.Default

        If Me.GridView1.RowCount = 0 Then
            Me.GridControl_Lista_InmueblesPropietarios.Visible = False
            Me.Button_Editar_Seleccionado.Visible = False
            Me.PictureBox_Flecha.Visible = False
            Me.Button_NuevoInmueblePropietario.Visible = False
        Else
            Me.GridControl_Lista_InmueblesPropietarios.Visible = True
            Me.Button_Editar_Seleccionado.Visible = Not Agregar_Propietario_a_Inmueble
            Me.PictureBox_Flecha.Visible = True
            Me.Button_NuevoInmueblePropietario.Visible = Not Agregar_Propietario_a_Inmueble
        End If
        ' Applies the same visibility rules as the full listing; the caption reads, for example,
        ' "Propietarios encontrados : 3".
        Me.GridView1.ViewCaption = "Propietarios encontrados : " + Me.GridView1.RowCount.ToString

        ' Remembered so that a delete repeats the filtered search with the text still in the box.
        Listado_Realizado = "LISTAR ESPECIFICO"
    End Sub

    ''' <summary>
    ''' Opens an empty owner card; the number 0 marks it as a new owner.
    ''' </summary>
    Private Sub Button_NuevoCliente_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_NuevoCliente.Click
        Me.Cursor = Cursors.WaitCursor

        Dim NewFichaPropietario0 As New Ficha_Propietario
        NewFichaPropietario0.Numero_de_Propietario_al_Abrir = 0
        NewFichaPropietario0.StartPosition = FormStartPosition.CenterScreen
        NewFichaPropietario0.Show()
        Me.Cursor = Cursors.Default

        ' These assignments come after Show, which has already raised the card's Load, so they
        ' override what it filled in. All fields end up blank, the label reads "0", and the
        ' account field starts with "ES".
        With NewFichaPropietario0
            .TextBox_Propietario_CC_Cuenta.Text = ""
            .TextBox_Propietario_CC_DC.Text = ""
            .TextBox_Propietario_CC_Entidad.Text = ""
            .TextBox_Propietario_CC_IVAN.Text = "ES"
            .TextBox_Propietario_CC_Sucursal.Text = ""
            .TextBox_Propietario_CIF.Text = ""
            .TextBox_Propietario_CodigoPostal.Text = ""
            .TextBox_Propietario_Domiciio.Text = ""
            .TextBox_Propietario_Email.Text = ""
            .TextBox_Propietario_Movil.Text = ""
            .TextBox_Propietario_Poblacion.Text = ""
            .TextBox_Propietario_Propietario.Text = ""
            .TextBox_Propietario_Provincia.Text = ""
            .TextBox_Propietario_Telefono.Text = ""
            .Label_NumPropietario.Text = "0"

        End With
    End Sub

    ''' <summary>
    ''' Soft-deletes the selected owner in the local file, sends the deleted record to the web
    ''' service, then rebuilds the listing.
    ''' </summary>
    Private Sub SimpleButton_BorraPropietario_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton_BorraPropietario.Click

        ' GridView2 holds the properties of the focused owner, so an owner with any property
        ' cannot be deleted.
        If Me.GridView2.RowCount > 0 Then
            MsgBox("Para Poder Borrar un Propietario es necesario que no tenga ningún Inmueble", MsgBoxStyle.Information, "El Propietario tiene Inmuebles")
            Exit Sub
        End If

        Dim _Mensaje As Object
        Try
            Dim _NombrePropietario01 As String, _loquehayqueapuntar As Long
            Dim _NumRegistro As String
            Dim _segundos As Integer = 0
            Dim _ResultadoMandarDatos01 As String
            Dim COLUMNA_cc As DevExpress.XtraGrid.Views.Base.ColumnView
            COLUMNA_cc = Me.GridControl_Lista_Propietarios.MainView
            Dim RefColumn1 As Integer
            If COLUMNA_cc.GetSelectedRows.Length = 0 Then
                MsgBox("Para Borrar un Propietario tiene que seleccionarlo en la lista superior", MsgBoxStyle.Information, "No tenemos ningún Propietario Seleccionado")
                Exit Sub
            End If
            RefColumn1 = COLUMNA_cc.GetSelectedRows.First
            _NumRegistro = COLUMNA_cc.GetRowCellDisplayText(RefColumn1, "Num").PadLeft(8, "0")
            _NombrePropietario01 = COLUMNA_cc.GetRowCellDisplayText(RefColumn1, "Nombre_Apellidos")
            ' DefaultButton2 makes No the default, so pressing Enter cancels the delete.
            _Mensaje = MsgBox("Está seguro de querer borrar el Propietario " + _NombrePropietario01, MsgBoxStyle.YesNo Or MsgBoxStyle.Information Or MsgBoxStyle.DefaultButton2, "El Propietario tiene Inmuebles")
            If _Mensaje = vbNo Then
                Exit Sub
            End If

            Dim _E01 As New Servicio_LorleTor.Estructura_Propietarios01
            Dim ESTRUCTURA_01 As New Modulo_Propietarios.Estructura_Propietario01
            Dim _Fichero_Propietarios As String = Ruta + "Data\Propietarios01.dat"
            Dim _File01 As Integer = FreeFile()

            FileClose(_File01)
            FileOpen(_File01, _Fichero_Propietarios, OpenMode.Random, OpenAccess.ReadWrite, OpenShare.Shared, Len(ESTRUCTURA_01))

            _loquehayqueapuntar = Val(_NumRegistro)
            ' The record number must lie between 1 and the file's record count; a file of 100
            ' records, for example, accepts 1 to 100. Outside that range nothing changes and the
            ' file is only closed.
            If _loquehayqueapuntar > 0 And _loquehayqueapuntar <= LOF(_File01) / Len(ESTRUCTURA_01) Then
                FileGet(_File01, ESTRUCTURA_01, _loquehayqueapuntar)
                ' Only the flag changes and the record stays in its slot, so the listings skip it
                ' from now on and no other record number moves.
                ESTRUCTURA_01.BORRADO = BORRADO_SI
                FilePut(_File01, ESTRUCTURA_01, _loquehayqueapuntar)
                ' Copies each field, passed through LimpiaCaracteres, into the service's own
                ' structure so the copy on the server is marked deleted as well.
                With _E01
                    .BORRADO = BORRADO_SI
                    .Codigo_Postal = LimpiaCaracteres(ESTRUCTURA_01.Codigo_Postal)
                    .Cuenta_Corriente_Cuenta = LimpiaCaracteres(ESTRUCTURA_01.Cuenta_Corriente_Cuenta)
                    .Cuenta_Corriente_DC = LimpiaCaracteres(ESTRUCTURA_01.Cuenta_Corriente_DC)
                    .Cuenta_Corriente_Entidad = LimpiaCaracteres(ESTRUCTURA_01.Cuenta_Corriente_Entidad)
                    .Cuenta_Corriente_IVAN = LimpiaCaracteres(ESTRUCTURA_01.Cuenta_Corriente_IVAN)
                    .Cuenta_Corriente_Sucursal = LimpiaCaracteres(ESTRUCTURA_01.Cuenta_Corriente_Sucursal)
                    .Dirección = LimpiaCaracteres(ESTRUCTURA_01.Dirección)
                    .E_Mail = LimpiaCaracteres(ESTRUCTURA_01.E_Mail)
                    .Fax = LimpiaCaracteres(ESTRUCTURA_01.Fax)
                    .Movil = LimpiaCaracteres(ESTRUCTURA_01.Movil)
                    .Nif = LimpiaCaracteres(ESTRUCTURA_01.Nif)
                    .Nombre_Apellidos = LimpiaCaracteres(ESTRUCTURA_01.Nombre_Apellidos)
                    .NOTAS = LimpiaCaracteres(ESTRUCTURA_01.NOTAS)
                    .Población = LimpiaCaracteres(ESTRUCTURA_01.Población)
                    .Provincia = LimpiaCaracteres(ESTRUCTURA_01.Provincia)
                    .REFERENCIA = LimpiaCaracteres(ESTRUCTURA_01.REFERENCIA)
                    .Teléfono = LimpiaCaracteres(ESTRUCTURA_01.Teléfono)
                    .Vacio = LimpiaCaracteres(ESTRUCTURA_01.Vacio)
                End With

                FileClose(_File01)
                Dim _NumReg = _NumRegistro.Trim.PadLeft(8, "0")

                Dim Servicio_Web_LorleTor01 As New Servicio_LorleTor.Service1
                Servicio_Web_LorleTor01.Url = URL_Servicios
                ' The record is sent with "D" under its padded number. The local record is already
                ' flagged before this call, so an exception here reaches the Catch below with the
                ' local delete already done.
                _ResultadoMandarDatos01 = Servicio_Web_LorleTor01.Propietarios01_Put(PEDIDO_NUMERO, CLAVE_LARGA_PEDIDO, _NumReg, _
                                                                                  _E01, "D")
                MsgBox("El Propietario se ha borrado con exito", MsgBoxStyle.Information, "Propietario Borrado")

                ' Waits up to six seconds for the owner to stop being reported in use before
                ' relisting.
                While Revisa_Registro_Propietario(_NumRegistro) = True
                    System.Threading.Thread.Sleep(1000)
                    _segundos += 1
                    If _segundos > 5 Then Exit While
                End While

                ' Rebuilds whichever listing was shown last; if no listing has been recorded, the
                ' full list is used.
                If Listado_Realizado = "LISTAR ESPECIFICO" Then
                    Call Button_Aplicar_Filtro_Click(Button_Aplicar_Filtro, System.EventArgs.Empty)
                Else
                    Call Button_BuscarTodos_Click(Button_BuscarTodos, System.EventArgs.Empty)
                End If
            Else
                FileClose(_File01)
            End If
        Catch ex As Exception
            ' Any error in the steps above, including a failure to open the file, ends here with
            ' its message.
            MsgBox("No se ha podido borrar el propietario : " + ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Opens an empty property card tied to the selected owner; with nothing selected, nothing
    ''' happens.
    ''' </summary>
    Private Sub Button_NuevoInmueblePropietario_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_NuevoInmueblePropietario.Click
        Dim _segundos As Integer = 0
        Dim _NumRegistro As String
        Dim COLUMNA_cc As DevExpress.XtraGrid.Views.Base.ColumnView
        COLUMNA_cc = Me.GridControl_Lista_Propietarios.MainView
        Dim RefColumn1 As Integer
        If COLUMNA_cc.GetSelectedRows.Length = 0 Then
            Exit Sub
        End If

        RefColumn1 = COLUMNA_cc.GetSelectedRows.First

        _NumRegistro = COLUMNA_cc.GetRowCellDisplayText(RefColumn1, "Num").PadLeft(8, "0")

        Dim Ficha_Inmueble01 As New Ficha_Inmueble
        Ficha_Inmueble01.Numero_de_Inmueble_al_Abrir = 0
        ' These shared values are set before Show, so the new card finds record number "00000000"
        ' and type "IN" for photos, documents and videos rather than values left by an earlier
        ' card.
        Numero_Registro_Foto = "00000000"
        Tipo_Registro_Foto = "IN"
        Numero_Registro_Documento = "00000000"
        Tipo_Registro_Documento = "IN"
        Numero_Registro_Video = "00000000"
        Tipo_Registro_Video = "IN"
        INMUEBLE_NUEVO_GUARDADO = False
        Ficha_Inmueble01.referencia_seleccionada = ""
        Ficha_Inmueble01.StartPosition = FormStartPosition.CenterScreen
        ' The padded owner number links the new property to this owner.
        Ficha_Inmueble01.Inmueble_de_un_Propietario = _NumRegistro
        Ficha_Inmueble01.Show()
    End Sub

    ''' <summary>
    ''' Every typed character is blanked, which keeps the combo text to one of the listed entries,
    ''' as the filtered search's Select Case requires.
    ''' </summary>
    Private Sub ComboBox_Tipo_Filtro_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ComboBox_Tipo_Filtro.KeyPress
        e.KeyChar = ChrW(0)

    End Sub

    Private Sub GridControl_Lista_Propietarios_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles GridControl_Lista_Propietarios.Click

    End Sub

    ''' <summary>
    ''' In pick mode, hands the selected owner's padded number back through the shared
    ''' PROPIETARIO_EXISTENTE_SELECCIONADO and closes the form; with nothing selected, the form
    ''' stays open.
    ''' </summary>
    Private Sub Button_Agergar_a_Inmueble_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Agergar_a_Inmueble.Click
        Dim _segundos As Integer = 0
        Dim _NumRegistro As String
        Dim COLUMNA_cc As DevExpress.XtraGrid.Views.Base.ColumnView
        COLUMNA_cc = Me.GridControl_Lista_Propietarios.MainView
        Dim RefColumn1 As Integer
        If COLUMNA_cc.GetSelectedRows.Length = 0 Then
            Exit Sub
        End If
        RefColumn1 = COLUMNA_cc.GetSelectedRows.First
        _NumRegistro = COLUMNA_cc.GetRowCellDisplayText(RefColumn1, "Num").PadLeft(8, "0")
        PROPIETARIO_EXISTENTE_SELECCIONADO = _NumRegistro

        Close()

    End Sub

    ''' <summary>
    ''' The first paint after Load moves focus to the filter box; the flag makes every later repaint
    ''' leave focus alone.
    ''' </summary>
    Private Sub Gestión_Propietarios_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        If PrimeraPintada = True Then
            PrimeraPintada = False
            Me.TextBox_Filtro.Focus()
        End If
    End Sub

    Private Sub TextBox_Filtro_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox_Filtro.KeyPress
        Dim KeyAscii As Short = Asc(e.KeyChar)
        ' Enter (character 13) runs the filter, so the user can search without clicking the
        ' button.
        If KeyAscii = 13 Then
            Call Button_Aplicar_Filtro_Click(Button_Aplicar_Filtro, System.EventArgs.Empty)
        End If
    End Sub

    ''' <summary>
    ''' A focused input shows a beige background, which turns back to white when focus leaves; the
    ''' filter box behaves the same way.
    ''' </summary>
    Private Sub ComboBox_Tipo_Filtro_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox_Tipo_Filtro.GotFocus
        Me.ComboBox_Tipo_Filtro.BackColor = Color.Beige
    End Sub

    Private Sub ComboBox_Tipo_Filtro_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox_Tipo_Filtro.LostFocus
        Me.ComboBox_Tipo_Filtro.BackColor = Color.White
    End Sub

    Private Sub TextBox_Filtro_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_Filtro.GotFocus
        Me.TextBox_Filtro.BackColor = Color.Beige
    End Sub

    Private Sub TextBox_Filtro_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_Filtro.LostFocus
        Me.TextBox_Filtro.BackColor = Color.White
    End Sub
End Class
