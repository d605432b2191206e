''' <summary>
''' The sales list that the menu opens: the properties of Data\Inmuebles01.dat whose state is one
''' of a sale (Situacion_Inmueble_Venta_o_Alquiler), with their price and buyers; the state chosen
''' narrows it, and the chosen property opens in its card. Gestion_Alquiler is this list for the
''' rentals.
''' </summary>
Public Class Gestion_Ventas

    ' The states of the list: those of the sales, or of the rentals (Gestion_Alquiler).
    Friend Overridable Function Situaciones() As String()
        Return {"Venta", "Venta o Alquiler", "Venta Reservado", "Vendido"}
    End Function

    ' The price and the clients of a property of the list.
    Friend Overridable Function Precio(ByVal Inmueble As Estructura_Inmueble01) As String
        Return Inmueble.Ventas_Precio_Venta
    End Function

    Friend Overridable Function Clientes(ByVal Inmueble As Estructura_Inmueble01) As String
        Return Inmueble.REFERENCIA_CLIENTES_COMPRAR
    End Function

    Private Sub Gestion_Ventas_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ComboBox_Situacion.Items.Clear()
        ComboBox_Situacion.Items.Add("Todos")
        ComboBox_Situacion.Items.AddRange(Situaciones())
        ComboBox_Situacion.SelectedIndex = 0
    End Sub

    ' The properties not deleted whose state is the one chosen, or any of the list's.
    Friend Function CreateData_Lista_Inmuebles(ByVal Situacion As String) As DataTable
        Dim Inmueble As Estructura_Inmueble01
        Dim Cliente As Estructura_Clientes01
        Dim Estado, Nombres As String
        Dim Table As New DataTable

        For Each Campo In {"Referencia", "Tipo", "Direccion", "Zona", "Situacion", "Precio", "Clientes", "Num"}
            Table.Columns.Add(Campo, GetType(String))
        Next

        Dim F_Inmuebles As Integer = FreeFile()
        FileOpen(F_Inmuebles, RUTA_LOCAL & "\Data\Inmuebles01.dat", OpenMode.Random, OpenAccess.ReadWrite, OpenShare.Shared, Len(Inmueble))
        Dim F_Clientes As Integer = FreeFile()
        FileOpen(F_Clientes, RUTA_LOCAL & "\Data\Clientes01.dat", OpenMode.Random, OpenAccess.ReadWrite, OpenShare.Shared, Len(Cliente))

        For Num_Reg = 1 To CInt(Int(LOF(F_Inmuebles) / Len(Inmueble)))
            FileGet(F_Inmuebles, Inmueble, Num_Reg)
            Estado = LimpiaCaracteres(Inmueble.Situación_del_Inmueble).Trim
            If Inmueble.BORRADO = BORRADO_SI Or Trim(LimpiaCaracteres(Inmueble.REFERENCIA)) = "" Then Continue For
            If Not Situaciones().Contains(Estado) Or (Situacion <> "Todos" And Situacion <> Estado) Then Continue For

            ' The clients are 8-digit numbers one after the other.
            Nombres = ""
            For I = 1 To Len(Trim(Clientes(Inmueble))) Step 8
                Dim Numero As Integer = CInt(Val(Mid(Clientes(Inmueble), I, 8)))
                If Numero > 0 And Numero <= LOF(F_Clientes) / Len(Cliente) Then
                    FileGet(F_Clientes, Cliente, Numero)
                    Nombres &= If(Nombres = "", "", ", ") & LimpiaCaracteres(Cliente.Nombre_Apellidos).Trim
                End If
            Next

            Table.Rows.Add(LimpiaCaracteres(Inmueble.REFERENCIA_INMOBILIARIA).Trim, LimpiaCaracteres(Inmueble.Tipo_Inmueble).Trim,
                           Trim(LimpiaCaracteres(Inmueble.SituacionInmueble_Calle).Trim & " " & LimpiaCaracteres(Inmueble.SituacionInmueble_Numero).Trim & " " & LimpiaCaracteres(Inmueble.SituacionInmueble_Localidad).Trim),
                           LimpiaCaracteres(Inmueble.SituacionInmueble_Zona).Trim, Estado, LimpiaCaracteres(Precio(Inmueble)).Trim, Nombres, Num_Reg.ToString)
        Next

        FileClose(F_Clientes)
        FileClose(F_Inmuebles)
        Return Table
    End Function

    Private Sub ComboBox_Situacion_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox_Situacion.SelectedIndexChanged
        Me.Cursor = Cursors.WaitCursor
        GridControl_Lista_Inmuebles.DataSource = CreateData_Lista_Inmuebles(ComboBox_Situacion.Text)
        GridView1.ViewCaption = GridView1.RowCount.ToString & " Inmuebles"
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub Button_Editar_Seleccionado_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Editar_Seleccionado.Click, GridControl_Lista_Inmuebles.DoubleClick
        Dim View As DevExpress.XtraGrid.Views.Base.ColumnView = CType(GridControl_Lista_Inmuebles.MainView, DevExpress.XtraGrid.Views.Base.ColumnView)

        If View.GetSelectedRows.Length = 0 Then
            MsgBox("Para editar un Inmueble tiene que seleccionarlo en la lista", MsgBoxStyle.Information, "No tenemos ningún Inmueble Seleccionado")
            Exit Sub
        End If

        Dim FICHA_Inmueble As New Ficha_Inmueble
        FICHA_Inmueble.referencia_seleccionada = View.GetRowCellDisplayText(View.GetSelectedRows.First, "Num")
        INMUEBLE_NUEVO_GUARDADO = False
        FICHA_Inmueble.StartPosition = FormStartPosition.CenterScreen
        FICHA_Inmueble.Show()
    End Sub

    Private Sub Button_Cerrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Cerrar.Click
        Close()
    End Sub

End Class
