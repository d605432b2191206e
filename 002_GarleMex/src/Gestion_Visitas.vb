''' <summary>
''' The visits list that the menu opens: the visits of Data\Visitas01.dat that are not deleted,
''' with their client and property, the planned ones first by date; a search on any of its texts,
''' a new visit and the chosen one edited in Ficha_Visita.
''' </summary>
Public Class Gestion_Visitas

    ''' <summary>
    ''' Loading the form takes the same path as the "all" button, so the filter box starts empty and
    ''' the grid shows every visit that is not deleted.
    ''' </summary>
    Private Sub Gestion_Visitas_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Button_BuscarTodas_Click(Button_BuscarTodas, System.EventArgs.Empty)
    End Sub

    ' The visits whose date, hour, client, property or state holds the text ("" for all).
    Private Function CreateData_Lista_Visitas(ByVal Filtro As String) As DataTable
        Dim Visita As Estructura_Visitas01
        Dim Cliente As Estructura_Clientes01
        Dim Inmueble As Estructura_Inmueble01
        Dim Nombre_Cliente, Referencia_Inmueble As String
        Dim Fila As DataRow
        Dim Table As New DataTable

        ' Every column is text. Num, NumCliente and NumInmueble keep record numbers for the edit
        ' handler, and Orden is only the sort key.
        For Each Campo In {"Fecha_Prevista", "Hora_Prevista", "Cliente", "Inmueble", "Situacion", "Num", "NumCliente", "NumInmueble", "Orden"}
            Table.Columns.Add(Campo, GetType(String))
        Next

        Dim F_Visitas As Integer = FreeFile()
        FileOpen(F_Visitas, RUTA_LOCAL & "\Data\Visitas01.dat", OpenMode.Random, OpenAccess.ReadWrite, OpenShare.Shared, Len(Visita))
        Dim F_Clientes As Integer = FreeFile()
        FileOpen(F_Clientes, RUTA_LOCAL & "\Data\Clientes01.dat", OpenMode.Random, OpenAccess.ReadWrite, OpenShare.Shared, Len(Cliente))
        Dim F_Inmuebles As Integer = FreeFile()
        FileOpen(F_Inmuebles, RUTA_LOCAL & "\Data\Inmuebles01.dat", OpenMode.Random, OpenAccess.ReadWrite, OpenShare.Shared, Len(Inmueble))

        ' The record count is the file length divided by the record length, and Int drops any
        ' trailing partial record.
        For Num_Reg = 1 To CInt(Int(LOF(F_Visitas) / Len(Visita)))
            FileGet(F_Visitas, Visita, Num_Reg)
            ' Skipped records still advance Num_Reg, so Num always stays the visit's position in
            ' Visitas01.dat.
            If Visita.BORRADO = BORRADO_SI Or Trim(LimpiaCaracteres(Visita.REFERENCIA)) = "" Then Continue For

            Nombre_Cliente = ""
            ' Val turns the stored text into a number. A value of zero or one past the last client
            ' record leaves the name empty instead of reading outside the file.
            If Val(Visita.NumReg_Cliente) > 0 And Val(Visita.NumReg_Cliente) <= LOF(F_Clientes) / Len(Cliente) Then
                FileGet(F_Clientes, Cliente, CInt(Val(Visita.NumReg_Cliente)))
                Nombre_Cliente = LimpiaCaracteres(Cliente.Nombre_Apellidos).Trim
            End If
            Referencia_Inmueble = ""
            ' The property reference follows the same bounds rule as the client, checked against
            ' Inmuebles01.dat.
            If Val(Visita.NumReg_Inmueble) > 0 And Val(Visita.NumReg_Inmueble) <= LOF(F_Inmuebles) / Len(Inmueble) Then
                FileGet(F_Inmuebles, Inmueble, CInt(Val(Visita.NumReg_Inmueble)))
                Referencia_Inmueble = LimpiaCaracteres(Inmueble.REFERENCIA_INMOBILIARIA).Trim
            End If

            Fila = Table.NewRow()
            Fila("Fecha_Prevista") = Visita.Fecha_Prevista.Trim
            Fila("Hora_Prevista") = Visita.Hora_Prevista.Trim
            Fila("Cliente") = Nombre_Cliente
            Fila("Inmueble") = Referencia_Inmueble
            Fila("Situacion") = Visita.Situación_Visita.Trim
            Fila("Num") = Num_Reg.ToString
            ' CInt(Val(...)) turns a blank field into "0", so the CInt calls in the edit handler
            ' can always parse these cells.
            Fila("NumCliente") = CInt(Val(Visita.NumReg_Cliente)).ToString
            Fila("NumInmueble") = CInt(Val(Visita.NumReg_Inmueble)).ToString
            ' "yyyyMMdd HH:mm" of the planned date, to sort by.
            Fila("Orden") = Mid(Visita.Fecha_Prevista, 7, 4) & Mid(Visita.Fecha_Prevista, 4, 2) & Mid(Visita.Fecha_Prevista, 1, 2) & " " & Visita.Hora_Prevista
            ' The row is built first but added only if it matches. The match ignores case and
            ' looks for the text anywhere in the five shown columns, so "mar" matches a client
            ' named "MARTA".
            If Filtro = "" OrElse {Fila("Fecha_Prevista"), Fila("Hora_Prevista"), Fila("Cliente"), Fila("Inmueble"), Fila("Situacion")}.Any(Function(T) CStr(T).ToUpper.Contains(Filtro.ToUpper)) Then
                Table.Rows.Add(Fila)
            End If
        Next

        ' The files close in the reverse order of their opening.
        FileClose(F_Inmuebles)
        FileClose(F_Clientes)
        FileClose(F_Visitas)

        ' Orden puts the year before the month and the day, so sorting it as text gives date
        ' order. A dd/mm text would sort by day first.
        Table.DefaultView.Sort = "Orden"
        Return Table
    End Function

    Private Sub Muestra_Lista(ByVal Filtro As String)
        Me.Cursor = Cursors.WaitCursor
        ' Binding the DefaultView rather than the table is what makes the Orden sort apply in the
        ' grid.
        GridControl_Lista_Visitas.DataSource = CreateData_Lista_Visitas(Filtro).DefaultView
        GridView1.ViewCaption = GridView1.RowCount.ToString & " Visitas"
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub Button_BuscarTodas_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_BuscarTodas.Click
        ' Clearing the box also matters later, because the refreshes after a card closes reuse its
        ' text.
        TextBox_Filtro.Text = ""
        Muestra_Lista("")
    End Sub

    Private Sub Button_Buscar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Buscar.Click
        Muestra_Lista(TextBox_Filtro.Text.Trim)
    End Sub

    Private Sub TextBox_Filtro_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox_Filtro.KeyPress
        ' Enter in the filter box runs the same search as the button.
        If e.KeyChar = vbCr Then Button_Buscar_Click(Button_Buscar, System.EventArgs.Empty)
    End Sub

    Private Sub Button_NuevaVisita_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_NuevaVisita.Click
        Dim Visita As New Ficha_Visita
        Visita.StartPosition = FormStartPosition.CenterScreen
        ' When the card closes, the list reloads with the current filter, so a newly saved visit
        ' shows up.
        AddHandler Visita.FormClosed, Sub() Muestra_Lista(TextBox_Filtro.Text.Trim)
        Visita.Show()
    End Sub

    Private Sub Button_Editar_Seleccionada_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Editar_Seleccionada.Click, GridControl_Lista_Visitas.DoubleClick
        Dim View As DevExpress.XtraGrid.Views.Base.ColumnView = CType(GridControl_Lista_Visitas.MainView, DevExpress.XtraGrid.Views.Base.ColumnView)
        Dim Fila As Integer

        If View.GetSelectedRows.Length = 0 Then
            MsgBox("Para editar una Visita tiene que seleccionarla en la lista", MsgBoxStyle.Information, "No tenemos ninguna Visita Seleccionada")
            Exit Sub
        End If
        ' Only the first selected row is edited, even when several are selected.
        Fila = View.GetSelectedRows.First

        Dim Visita As New Ficha_Visita
        ' The card gets the visit's own record number together with its client and property
        ' numbers. Either of the last two may be 0 when the visit has none.
        Visita.Numero_de_la_Visita_al_Entrar = CInt(View.GetRowCellDisplayText(Fila, "Num"))
        Visita.Numero_de_Cliente_al_Entrar = CInt(View.GetRowCellDisplayText(Fila, "NumCliente"))
        Visita.Numero_de_Inmueble_al_Entrar = CInt(View.GetRowCellDisplayText(Fila, "NumInmueble"))
        Visita.StartPosition = FormStartPosition.CenterScreen
        ' Closing the edited card refreshes the list with the same filter, as a new visit does.
        AddHandler Visita.FormClosed, Sub() Muestra_Lista(TextBox_Filtro.Text.Trim)
        Visita.Show()
    End Sub

    Private Sub Button_Cerrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Cerrar.Click
        Close()
    End Sub

End Class
