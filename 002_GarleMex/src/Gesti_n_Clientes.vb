' Lets the user pick a client from a grid and hands the choice back to the calling form. The
' chosen client is either linked to a visit or appended to a property's list of tenants or buyers.
' On load, the property-type checklist is filled from a fixed-length random-access file. Two
' reentrancy flags enforce check rules on the property-type and client-state lists. Before using
' the tenant or buyer buttons, callers set Numero_Inmueble_para_Inquilino or
' Numeri_Inmueble_para_Comprador. The picked number then goes out through
' NumClienteAsociadoaVisita, Numero_Inquilino_Nuevo or Numero_Comprador_Nuevo, after which the
' form closes.
Partial Public Class Gestión_Clientes
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Set while the client-state handler re-checks item 0 itself, so the ItemCheck event raised by
    ''' that change returns at once instead of re-entering the rule.
    ''' </summary>
    Private NoModifica As Boolean
    ''' <summary>
    ''' Guard for the property-type list: it is True while ItemChecking changes other items itself,
    ''' so the ItemChecking events those changes raise are ignored.
    ''' </summary>
    Private NoModifica02 As Boolean
    ''' <summary>
    ''' While True, the next Paint moves focus to the filter box and clears the flag, so focus is
    ''' forced only once.
    ''' </summary>
    Private PrimeraPintada As Boolean
    ''' <summary>
    ''' 1-based record number in Inmuebles01.dat that gets the tenant; zero, negative or
    ''' past-the-end values leave the file unchanged.
    ''' </summary>
    Public Numero_Inmueble_para_Inquilino As Int32
    ''' <summary>
    ''' 1-based record number in Inmuebles01.dat that gets the buyer, with the same range rule as
    ''' the tenant number.
    ''' </summary>
    Public Numeri_Inmueble_para_Comprador As Int32
    Friend WithEvents ComboBox_GrupoCliente As System.Windows.Forms.ComboBox
#Region "Cargas"
    ''' <summary>
    ''' The record count is file length divided by record length, e.g. a 600-byte file with 60-byte
    ''' records gives records 1 to 10. Deleted records and those not marked "SI" are skipped, and
    ''' each kept type is added with its trimmed abbreviation and name. Item 0 is checked at the
    ''' end; the ItemChecking rules treat it as exclusive of every other item.
    ''' </summary>
    Private Sub Carga_Tipos_de_Inmuebles()
        Dim NombreFichero As String
        Dim Dat_Tipos_de_Inmuebles As New Modulo_OtrosDatos.Estructura_Tipos_de_Inmuebles
        Dim FicheroEntrada As Integer
        Dim Q_Tipos As Integer


        NombreFichero = RUTA_LOCAL & "\Data\Tipos_de_Inmuebles.dat"
        FicheroEntrada = FreeFile()
        FileClose(FicheroEntrada)

        FileOpen(FicheroEntrada, NombreFichero, OpenMode.Random, OpenAccess.ReadWrite, OpenShare.Shared, Len(Dat_Tipos_de_Inmuebles))
        '--Leo la Ultima Linea
        CheckedListBox_Tipos_de_Inmuebles.Items.Clear()
        For Q_Tipos = 1 To (LOF(FicheroEntrada) / Len(Dat_Tipos_de_Inmuebles))
            FileGet(FicheroEntrada, Dat_Tipos_de_Inmuebles, Q_Tipos)
            ' BORRADO marks a logically deleted record, which stays in the file so record numbers
            ' do not shift.
            If Dat_Tipos_de_Inmuebles.BORRADO <> BORRADO_SI Then
                If Dat_Tipos_de_Inmuebles.Visible = "SI" Then
                    CheckedListBox_Tipos_de_Inmuebles.Items.Add(Dat_Tipos_de_Inmuebles.Tipo_Inmueble_Abreviatura.Trim, Dat_Tipos_de_Inmuebles.Tipo_Inmueble.Trim, CheckState.Unchecked, True)
                End If
            End If
        Next Q_Tipos
        FileClose(FicheroEntrada)
        CheckedListBox_Tipos_de_Inmuebles.Items(0).CheckState = CheckState.Checked
    End Sub
#End Region
#Region "Controles de TipoInmueble"
    ''' <summary>
    ''' Only checking is handled; unchecking passes through. Checking item 0 unchecks items 1 onward
    ''' and hides the invert button, while checking any other item unchecks item 0 and shows it.
    ''' NoModifica02 is held True because each CheckState assignment raises this event again.
    ''' </summary>
    Private Sub CheckedListBox_Tipos_de_Inmuebles_ItemChecking(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.ItemCheckingEventArgs) Handles CheckedListBox_Tipos_de_Inmuebles.ItemChecking
        Dim i As Int32


        If NoModifica02 Then Exit Sub
        If e.NewValue = Windows.Forms.CheckState.Checked Then
            NoModifica02 = True
            If e.Index <> 0 Then
                CheckedListBox_Tipos_de_Inmuebles.Items(0).CheckState = CheckState.Unchecked
                Button_InvertirSeleccion.Visible = True
            Else
                For i = 1 To CheckedListBox_Tipos_de_Inmuebles.Items.Count - 1
                    CheckedListBox_Tipos_de_Inmuebles.Items(i).CheckState = CheckState.Unchecked
                Next i
                Button_InvertirSeleccion.Visible = False
            End If
            NoModifica02 = False
        End If
    End Sub
#End Region
    ''' <summary>
    ''' The first selected row's Num text is padded to eight digits, e.g. "123" becomes "00000123",
    ''' and Val turns it back into 123 for NumClienteAsociadoaVisita.
    ''' </summary>
    Private Sub Button_AsociarClientealaVisita_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_AsociarClientealaVisita.Click
        Me.Cursor = Cursors.WaitCursor
        Dim Intentos As Int32 = 0
        Dim Numero_Fila_Actual As Int64
        Dim Num_Cliente As String
        '-Compruebo que ha selcccionado un cliente de la lista
        Dim View As DevExpress.XtraGrid.Views.Base.ColumnView = CType(GridControl_Lista_Clientes.MainView, DevExpress.XtraGrid.Views.Base.ColumnView)
        If View.GetSelectedRows.Length = 0 Then
            Me.Cursor = Cursors.Default
            MsgBox("Para asociar un Cliente a la visita tiene que seleccionarlo en la lista superior", MsgBoxStyle.Information, "No tenemos ningún Cliente Seleccionado")
            Exit Sub
        End If
        Numero_Fila_Actual = View.GetSelectedRows.First
        Num_Cliente = View.GetRowCellDisplayText(Numero_Fila_Actual, "Num").PadLeft(8, "0")
        ' Each True result sleeps one second; when Intentos reaches 6 the loop exits after at most
        ' six sleeps and the form continues even if the check is still True.
        Do While Revisa_Registro_Cliente(Num_Cliente)
            System.Threading.Thread.Sleep(1000)
            Intentos = Intentos + 1
            If Intentos > 5 Then Exit Do
        Loop
        NumClienteAsociadoaVisita = CInt(Val(Num_Cliente))
        Me.Cursor = Cursors.Default
        Me.Close()
    End Sub

    Private Sub Gestión_Clientes_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        If PrimeraPintada Then
            PrimeraPintada = False
            TextBox_Filtro.Focus()
        End If
    End Sub

    Private Sub CheckedListBox_Tipos_de_Inmuebles_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckedListBox_Tipos_de_Inmuebles.SelectedIndexChanged

    End Sub
#Region "Control estado del Cliente"
    ''' <summary>
    ''' Keeps at least one client state checked: the items are scanned, and if none is checked item
    ''' 0 is checked again, guarded by NoModifica so the resulting event is skipped.
    ''' </summary>
    Private Sub CheckedListBox_EstadoCliente_ItemCheck(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.ItemCheckEventArgs) Handles CheckedListBox_EstadoCliente.ItemCheck
        Dim i As Int32
        Dim Sale_Algo As Boolean

        If NoModifica Then Exit Sub
        Sale_Algo = False
        '-Compruebo cuantos hay marcados
        For i = 0 To CheckedListBox_EstadoCliente.Items.Count - 1
            If CheckedListBox_EstadoCliente.Items(i).CheckState = CheckState.Checked Then
                Sale_Algo = True
                Exit For
            End If
        Next i

        If Sale_Algo = False Then
            NoModifica = True
            CheckedListBox_EstadoCliente.Items(0).CheckState = CheckState.Checked
            NoModifica = False
        End If
    End Sub
#End Region
    ''' <summary>
    ''' Flips every item from index 1 up, leaving item 0 alone; each flip to Checked raises
    ''' ItemChecking, which unchecks item 0.
    ''' </summary>
    Private Sub Button_InvertirSeleccion_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_InvertirSeleccion.Click
        Dim i As Int32

        For i = 1 To CheckedListBox_Tipos_de_Inmuebles.Items.Count - 1
            If CheckedListBox_Tipos_de_Inmuebles.Items(i).CheckState = CheckState.Unchecked Then
                CheckedListBox_Tipos_de_Inmuebles.Items(i).CheckState = CheckState.Checked
            Else
                CheckedListBox_Tipos_de_Inmuebles.Items(i).CheckState = CheckState.Unchecked
            End If
        Next i
    End Sub

#Region "Selectores del inmueble"
    ''' <summary>
    ''' Every typed character is replaced with the null character, so the zone cannot be typed into,
    ''' only picked.
    ''' </summary>
    Private Sub ComboBox_Zona_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ComboBox_Zona.KeyPress
        e.KeyChar = Chr(0)
    End Sub
    ''' <summary>
    ''' Same keystroke suppression for the client-group combo.
    ''' </summary>
    Private Sub ComboBox_GrupoCliente_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ComboBox_GrupoCliente.KeyPress
        e.KeyChar = Chr(0)
    End Sub
    ''' <summary>
    ''' Beige marks the focused combo and white restores it on LostFocus; the client-group combo
    ''' does the same.
    ''' </summary>
    Private Sub ComboBox_Zona_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox_Zona.GotFocus
        ComboBox_Zona.BackColor = System.Drawing.Color.Beige
    End Sub
    Private Sub ComboBox_Zona_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox_Zona.LostFocus
        ComboBox_Zona.BackColor = System.Drawing.Color.White
    End Sub
    Private Sub ComboBox_GrupoCliente_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox_GrupoCliente.GotFocus
        ComboBox_GrupoCliente.BackColor = System.Drawing.Color.Beige
    End Sub
    Private Sub ComboBox_GrupoCliente_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox_GrupoCliente.LostFocus
        ComboBox_GrupoCliente.BackColor = System.Drawing.Color.White
    End Sub
#End Region
    ''' <summary>
    ''' Reads the property record, appends the selected client to its tenant reference field and
    ''' writes the record back in place.
    ''' </summary>
    Private Sub Button_SeleccionarcomoInquilion_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_SeleccionarcomoInquilion.Click
        Dim FichInmuebles01 As String
        Dim Dat_Inmueble01 As New Modulo_Inmuebles.Estructura_Inmueble01
        Dim FicheroEntrada As Integer
        Dim i As Int32 = 0, Num_Cliente As String
        Dim Numero_Fila_Actual As Int64
        Dim Texto_ReferenciaClientes As String
        '-Compruebo que ha selcccionado un cliente de la lista
        Dim View As DevExpress.XtraGrid.Views.Base.ColumnView = CType(GridControl_Lista_Clientes.MainView, DevExpress.XtraGrid.Views.Base.ColumnView)
        If View.GetSelectedRows.Length = 0 Then
            MsgBox("Para poner un Cliente como Inquilino tiene que seleccionarlo en la lista superior", MsgBoxStyle.Information, "No tenemos ningún Cliente Seleccionado")
            Exit Sub
        End If

        '-Vamos a por el inmueble
        FichInmuebles01 = Ruta & "Data\Inmuebles01.dat"
        FicheroEntrada = FreeFile()
        FileClose(FicheroEntrada)

        FileOpen(FicheroEntrada, FichInmuebles01, OpenMode.Random, OpenAccess.ReadWrite, OpenShare.Shared, Len(Dat_Inmueble01))

        ' The record number must lie between 1 and the file's record count; otherwise nothing is
        ' read or written.
        If Numero_Inmueble_para_Inquilino > 0 And Numero_Inmueble_para_Inquilino <= (LOF(FicheroEntrada) / Len(Dat_Inmueble01)) Then
            FileGet(FicheroEntrada, Dat_Inmueble01, Numero_Inmueble_para_Inquilino)
            '-Preparo los Datos
            Texto_ReferenciaClientes = LimpiaCaracteres(Dat_Inmueble01.REFERENCIA_CLIENTES_ALQUILAN).Trim
            Numero_Fila_Actual = View.GetSelectedRows.First
            Num_Cliente = View.GetRowCellDisplayText(Numero_Fila_Actual, "Num").PadLeft(8, "0")
            ' Each client takes eight characters, so 49 stored numbers (392) plus one more gives
            ' 400 and is accepted, while a 51st would give 408 and is refused.
            If (Texto_ReferenciaClientes & Num_Cliente.Trim.PadLeft(8, "0")).Length > 400 Then
                FileClose(FicheroEntrada)
                MsgBox("La lista de inquilinos de este inmueble está completa", MsgBoxStyle.Information, "No se puede añadir el Cliente")
                Exit Sub
            End If
            ' Padding back to 400 restores the fixed field width so FilePut writes a record of the
            ' declared length.
            Dat_Inmueble01.REFERENCIA_CLIENTES_ALQUILAN = (Texto_ReferenciaClientes & Num_Cliente.Trim.PadLeft(8, "0")).PadRight(400, " ")

            FilePut(FicheroEntrada, Dat_Inmueble01, Numero_Inmueble_para_Inquilino)
        End If
        FileClose(FicheroEntrada)
        '-Informo al que me ha llamado que nuevo cliente ha sido asignado.
        Numero_Inquilino_Nuevo = Num_Cliente
        Me.Close()
    End Sub
    ''' <summary>
    ''' Mirrors the tenant button but works on REFERENCIA_CLIENTES_COMPRAR with
    ''' Numeri_Inmueble_para_Comprador, with the same 400-character, eight-per-client limit, and
    ''' returns the number in Numero_Comprador_Nuevo.
    ''' </summary>
    Private Sub Button_SeleccionarcomoComprador_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_SeleccionarcomoComprador.Click
        Dim FichInmuebles01 As String
        Dim Dat_Inmueble01 As New Modulo_Inmuebles.Estructura_Inmueble01
        Dim FicheroEntrada As Integer
        Dim i As Int32 = 0, Num_Cliente As String
        Dim Numero_Fila_Actual As Int64
        Dim Texto_ReferenciaClientes As String
        '-Compruebo que ha selcccionado un cliente de la lista
        Dim View As DevExpress.XtraGrid.Views.Base.ColumnView = CType(GridControl_Lista_Clientes.MainView, DevExpress.XtraGrid.Views.Base.ColumnView)
        If View.GetSelectedRows.Length = 0 Then
            MsgBox("Para poner un Cliente como Comprador tiene que seleccionarlo en la lista superior", MsgBoxStyle.Information, "No tenemos ningún Cliente Seleccionado")
            Exit Sub
        End If

        '-Vamos a por el inmueble
        FichInmuebles01 = Ruta & "Data\Inmuebles01.dat"
        FicheroEntrada = FreeFile()
        FileClose(FicheroEntrada)

        FileOpen(FicheroEntrada, FichInmuebles01, OpenMode.Random, OpenAccess.ReadWrite, OpenShare.Shared, Len(Dat_Inmueble01))

        If Numeri_Inmueble_para_Comprador > 0 And Numeri_Inmueble_para_Comprador <= (LOF(FicheroEntrada) / Len(Dat_Inmueble01)) Then
            FileGet(FicheroEntrada, Dat_Inmueble01, Numeri_Inmueble_para_Comprador)
            '-Preparo los Datos
            Texto_ReferenciaClientes = LimpiaCaracteres(Dat_Inmueble01.REFERENCIA_CLIENTES_COMPRAR).Trim
            Numero_Fila_Actual = View.GetSelectedRows.First
            Num_Cliente = View.GetRowCellDisplayText(Numero_Fila_Actual, "Num").PadLeft(8, "0")
            If (Texto_ReferenciaClientes & Num_Cliente.Trim.PadLeft(8, "0")).Length > 400 Then
                FileClose(FicheroEntrada)
                MsgBox("La lista de compradores de este inmueble está completa", MsgBoxStyle.Information, "No se puede añadir el Cliente")
                Exit Sub
            End If
            Dat_Inmueble01.REFERENCIA_CLIENTES_COMPRAR = (Texto_ReferenciaClientes & Num_Cliente.Trim.PadLeft(8, "0")).PadRight(400, " ")

            FilePut(FicheroEntrada, Dat_Inmueble01, Numeri_Inmueble_para_Comprador)
        End If
        FileClose(FicheroEntrada)
        '-Informo al que me ha llamado que nuevo cliente ha sido asignado.
        Numero_Comprador_Nuevo = Num_Cliente
        Me.Close()
    End Sub
End Class
