' Loads property records into a DevExpress grid, filtered by what the user types in
' TextBox_Criterio, and opens a property card for the selected row. The lookup helpers read whole
' fixed-length random-access files under Ruta & "Data\" (clients, owners, properties) into memory,
' then match a reference and compare one text field against the criterion as a case-insensitive
' prefix. An owner reference string holds several 8-character codes back to back, and each helper
' splits it into a queue before searching. Before a card opens for editing, a web service is
' polled for records that are in use, for up to about six seconds. The class-level counter n is
' shared by the record-reading loops and by the reply parser.
Imports PdfSharp
Imports PdfSharp.Pdf
Imports PdfSharp.Drawing
Imports System.Collections
Imports System.Threading
Imports DevExpress.XtraRichEdit
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Base
Imports System.Net.Mail

Partial Public Class Gestion_Inmuebles
    Inherits System.Windows.Forms.Form

#Region " Declaraciones Cabecera"
    ''' <summary>
    ''' Reference handed to the card opened by the list double-click handler.
    ''' </summary>
    Private referenciaSeleccionada As String
    ''' <summary>
    ''' n is the loop counter used by every record-reading loop and by the service-reply loop in
    ''' this class.
    ''' </summary>
    Dim n, d As Integer
#End Region

#Region " Procedimientos Sección FICHAS DE INMUEBLES "
    ''' <summary>
    ''' Rebuilds the grid from CreateData_Lista_los_Inmuebles_Especificos and shows
    ''' GridView1.RowCount, which is the number of rows the view shows after its own filtering, not
    ''' the size of the DataTable.
    ''' </summary>
    Private Sub Button_Aplicar_Filtro_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Aplicar_Filtro.Click

        ' The wait cursor covers the whole table build and is set back at the end of the handler.
        Me.Cursor = Cursors.WaitCursor

        'declaramos e implementamos un dataTable para pasar a la grilla
        Dim ListaClientes As DataTable = CreateData_Lista_los_Inmuebles_Especificos() 'declaramos e implementamos un DataTable para crear la lista de inmuebles

        'Asignamos el DataSource Con La Lista_Inmuebles
        GridControl_Lista_Inmuebles.DataSource = ListaClientes 'DataTable
        Dim b = GridControl_Lista_Inmuebles.DataBindings
        Label1_Numero_Inmuebles.Text = GridView1.RowCount.ToString 'mostramos el número de inmuebles seleccionados

        Me.Cursor = Cursors.Default

    End Sub
    ''' <summary>
    ''' Returns True when a client whose trimmed REFERENCIA equals Referencia has a name that starts
    ''' with the criterion text, ignoring case. Referencia itself is not trimmed, so it must arrive
    ''' without padding.
    ''' </summary>
    Private Function compruebaCliente(ByVal Referencia As String) As Boolean

        Dim est_cliente01 As New Estructura_Clientes01
        Dim estCliente01() As Estructura_Clientes01
        Dim Ruta_01 As String = Ruta & "Data\Clientes01.dat"
        Dim FICH_CLI01 As Int32

        Try

            ' FileClose on the freshly obtained number clears it before FileOpen. Random mode with
            ' Len(est_cliente01) as record length makes each FileGet read one fixed-size record by
            ' its 1-based number.
            FICH_CLI01 = FreeFile()
            FileClose(FICH_CLI01)
            FileOpen(FICH_CLI01, Ruta_01, OpenMode.Random, OpenAccess.ReadWrite, OpenShare.Shared, Len(est_cliente01))
            ' The record count is file length over record length. For example, 3000 bytes with
            ' 300-byte records gives 10 records and array indices 0 to 9.
            ReDim estCliente01(LOF(FICH_CLI01) / Len(est_cliente01) - 1)
            ' Record numbers run from 1, and each record is stored at n - 1 in the 0-based array.
            For n = 1 To (LOF(FICH_CLI01) / Len(est_cliente01))
                FileGet(FICH_CLI01, est_cliente01, n)
                estCliente01(n - 1) = est_cliente01
            Next
            FileClose(FICH_CLI01)

        Catch ex As Exception

            FileClose(FICH_CLI01)
            MsgBox("Se ha producido un error en la carga de clientes. " & ex.Message, MsgBoxStyle.Critical, "Error en la carga de clientes.")

        End Try

        ' Starts False, so a reference with no matching client returns False.
        Dim respuestaEncontrado As Boolean
        If estCliente01.Length <> 0 Then

            ' A reference match whose name fails the prefix test does not stop the loop. A later
            ' record with the same reference can still set True.
            For i = 0 To estCliente01.Length - 1
                If estCliente01(i).REFERENCIA.Trim = Referencia Then


                    ' This is a prefix match; the first match ends the search.
                    If estCliente01(i).Nombre_Apellidos.Trim.ToUpper.StartsWith(TextBox_Criterio.Text.Trim.ToUpper) Then
                        respuestaEncontrado = True
                        Exit For
                    Else
                        respuestaEncontrado = False
                    End If


                End If
            Next

        End If

        estCliente01 = Nothing

        Return respuestaEncontrado

    End Function
    ''' <summary>
    ''' Splits cadenaReferenciaProp into 8-character owner codes and joins the trimmed names of the
    ''' owners found, in code order. For example, "0000001200000034" is looked up as "00000012" then
    ''' "00000034".
    ''' </summary>
    Private Function obtenerNombrePropietario(ByVal cadenaReferenciaProp As String) As String

        Dim MI_Propietario As New Estructura_Propietario01
        Dim Propietarios_01() As Estructura_Propietario01

        Dim Ruta_01 As String = Ruta & "Data\Propietarios01.dat"
        Dim FICH_PROP01 As Int32

        Dim colaReferencia As New Queue
        Dim longitud As Integer
        Dim nombrePropietarios As String

        nombrePropietarios = ""

        Try

            FICH_PROP01 = FreeFile()
            FileClose(FICH_PROP01)
            FileOpen(FICH_PROP01, Ruta_01, OpenMode.Random, OpenAccess.ReadWrite, OpenShare.Shared, Len(MI_Propietario))
            ReDim Propietarios_01(LOF(FICH_PROP01) / Len(MI_Propietario) - 1)
            For n = 1 To (LOF(FICH_PROP01) / Len(MI_Propietario))
                FileGet(FICH_PROP01, MI_Propietario, n)
                Propietarios_01(n - 1) = MI_Propietario
            Next
            FileClose(FICH_PROP01)

        Catch ex As Exception

            FileClose(FICH_PROP01)
            MsgBox("Se ha producido un error en la carga de propietarios. " & ex.Message, MsgBoxStyle.Critical, "Error en la carga de propietarios.")

        End Try

        longitud = 0
        ' Length / 8 is a Double bound, so a 20-character string runs for f = 1 and 2 only, and
        ' the trailing 4 characters are ignored.
        For f = 1 To cadenaReferenciaProp.Length / 8
            colaReferencia.Enqueue(cadenaReferenciaProp.Substring(longitud, 8))
            longitud += 8
        Next

        For Each s As String In colaReferencia

            For i = 0 To Propietarios_01.Length - 1
                ' Every owner record with that trimmed reference adds a name, so duplicate records
                ' give the name twice.
                If Propietarios_01(i).REFERENCIA.Trim = s Then
                    nombrePropietarios += Propietarios_01(i).Nombre_Apellidos.Trim & "-"
                End If
            Next

        Next

        Propietarios_01 = Nothing

        ' Each name found is followed by "-", and the final dash is removed here, so
        ' "GARCIA-LOPEZ-" becomes "GARCIA-LOPEZ". With no owner found the result is blank.
        If nombrePropietarios = "" Then Return ""
        Return nombrePropietarios.Remove(nombrePropietarios.Length - 1, 1)

    End Function
    ''' <summary>
    ''' Checks whether the owners referenced in cadenaReferencias live in a town starting with the
    ''' criterion. REFERENCIA is compared without Trim, unlike obtenerNombrePropietario, so the
    ''' stored value must equal the 8-character code exactly.
    ''' </summary>
    Private Function compruebaPoblacionPropietario(ByVal cadenaReferencias As String) As Boolean

        Dim MI_Propietario As New Estructura_Propietario01
        Dim Propietarios_01() As Estructura_Propietario01

        Dim Ruta_01 As String = Ruta & "Data\Propietarios01.dat"
        Dim FICH_PROP01 As Int32

        Dim colaReferencia As New Queue
        Dim longitud As Integer
        Dim encontrado As Boolean = False

        Try

            FICH_PROP01 = FreeFile()
            FileClose(FICH_PROP01)
            FileOpen(FICH_PROP01, Ruta_01, OpenMode.Random, OpenAccess.ReadWrite, OpenShare.Shared, Len(MI_Propietario))
            ReDim Propietarios_01(LOF(FICH_PROP01) / Len(MI_Propietario) - 1)
            For n = 1 To (LOF(FICH_PROP01) / Len(MI_Propietario))
                FileGet(FICH_PROP01, MI_Propietario, n)
                Propietarios_01(n - 1) = MI_Propietario
            Next
            FileClose(FICH_PROP01)

        Catch ex As Exception

            FileClose(FICH_PROP01)
            MsgBox("Se ha producido un error en la carga de propietarios. " & ex.Message, MsgBoxStyle.Critical, "Error en la carga de propietarios.")

        End Try

        longitud = 0
        For f = 1 To cadenaReferencias.Length / 8
            colaReferencia.Enqueue(cadenaReferencias.Substring(longitud, 8))
            longitud += 8
        Next

        For Each s As String In colaReferencia

            For i = 0 To Propietarios_01.Length - 1
                If s = Propietarios_01(i).REFERENCIA Then

                    ' This is a case-insensitive prefix match on the town.
                    If Propietarios_01(i).Población.Trim.ToUpper.StartsWith(TextBox_Criterio.Text.Trim.ToUpper) Then
                        ' Both branches return, so the first owner whose reference matches decides
                        ' the result. Later codes in the string are never checked.
                        Return True
                    Else
                        Return False
                    End If

                End If
            Next

        Next

        Propietarios_01 = Nothing

        ' Reached only when no code matches any owner, and then the result is always False.
        Return encontrado

    End Function
    ''' <summary>
    ''' Same split-and-search as compruebaPoblacionPropietario, but tests the owner's name against
    ''' the criterion. The first matching owner decides.
    ''' </summary>
    Private Function compruebaNombrePropietario(ByVal cadenaReferencias As String) As Boolean

        Dim MI_Propietario As New Estructura_Propietario01
        Dim Propietarios_01() As Estructura_Propietario01

        Dim Ruta_01 As String = Ruta & "Data\Propietarios01.dat"
        Dim FICH_PROP01 As Int32

        Dim colaReferencia As New Queue
        Dim longitud As Integer
        Dim encontrado As Boolean = False

        Try

            FICH_PROP01 = FreeFile()
            FileClose(FICH_PROP01)
            FileOpen(FICH_PROP01, Ruta_01, OpenMode.Random, OpenAccess.ReadWrite, OpenShare.Shared, Len(MI_Propietario))
            ReDim Propietarios_01(LOF(FICH_PROP01) / Len(MI_Propietario) - 1)
            For n = 1 To (LOF(FICH_PROP01) / Len(MI_Propietario))
                FileGet(FICH_PROP01, MI_Propietario, n)
                Propietarios_01(n - 1) = MI_Propietario
            Next
            FileClose(FICH_PROP01)

        Catch ex As Exception

            FileClose(FICH_PROP01)
            MsgBox("Se ha producido un error en la carga de propietarios. " & ex.Message, MsgBoxStyle.Critical, "Error en la carga de propietarios.")

        End Try

        longitud = 0
        For f = 1 To cadenaReferencias.Length / 8
            colaReferencia.Enqueue(cadenaReferencias.Substring(longitud, 8))
            longitud += 8
        Next

        For Each s As String In colaReferencia

            For i = 0 To Propietarios_01.Length - 1
                If s = Propietarios_01(i).REFERENCIA Then

                    ' Case-insensitive prefix test on the trimmed name. An empty criterion matches
                    ' any name.
                    If Propietarios_01(i).Nombre_Apellidos.Trim.ToUpper.StartsWith(TextBox_Criterio.Text.Trim.ToUpper) Then
                        Return True
                    Else
                        Return False
                    End If

                End If
            Next

        Next

        Propietarios_01 = Nothing

        Return encontrado

    End Function
    ''' <summary>
    ''' Same pattern as the town and name checks, applied to the owner's province.
    ''' </summary>
    Private Function compruebaProvinciaPropietario(ByVal cadenaReferencias As String) As Boolean

        Dim MI_Propietario As New Estructura_Propietario01
        Dim Propietarios_01() As Estructura_Propietario01

        Dim Ruta_01 As String = Ruta & "Data\Propietarios01.dat"
        Dim FICH_PROP01 As Int32

        Dim colaReferencia As New Queue
        Dim longitud As Integer
        Dim encontrado As Boolean = False

        Try

            FICH_PROP01 = FreeFile()
            FileClose(FICH_PROP01)
            FileOpen(FICH_PROP01, Ruta_01, OpenMode.Random, OpenAccess.ReadWrite, OpenShare.Shared, Len(MI_Propietario))
            ReDim Propietarios_01(LOF(FICH_PROP01) / Len(MI_Propietario) - 1)
            For n = 1 To (LOF(FICH_PROP01) / Len(MI_Propietario))
                FileGet(FICH_PROP01, MI_Propietario, n)
                Propietarios_01(n - 1) = MI_Propietario
            Next
            FileClose(FICH_PROP01)

        Catch ex As Exception

            FileClose(FICH_PROP01)
            MsgBox("Se ha producido un error en la carga de propietarios. " & ex.Message, MsgBoxStyle.Critical, "Error en la carga de propietarios.")

        End Try

        longitud = 0
        For f = 1 To cadenaReferencias.Length / 8
            colaReferencia.Enqueue(cadenaReferencias.Substring(longitud, 8))
            longitud += 8
        Next

        For Each s As String In colaReferencia

            For i = 0 To Propietarios_01.Length - 1
                If s = Propietarios_01(i).REFERENCIA Then

                    If Propietarios_01(i).Provincia.Trim.ToUpper.StartsWith(TextBox_Criterio.Text.Trim.ToUpper) Then
                        Return True
                    Else
                        Return False
                    End If

                End If
            Next

        Next

        Propietarios_01 = Nothing

        Return encontrado

    End Function
#End Region

    ''' <summary>
    ''' Disabling the timer on its first tick means it fires once each time it is enabled and does
    ''' nothing else here.
    ''' </summary>
    Private Sub Timer_Refrescar_Inmuebles_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer_Refrescar_Inmuebles.Tick
        Timer_Refrescar_Inmuebles.Enabled = False

    End Sub
    ''' <summary>
    ''' Opens the card for the first selected grid row. The "Num" cell is left-padded to 8 digits,
    ''' so "45" becomes "00000045", the same width as stored references.
    ''' </summary>
    Private Sub Button_Editar_Seleccionado_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Editar_Seleccionado.Click

        Me.Cursor = Cursors.WaitCursor

        Dim FI As Ficha_Inmueble
        Dim i As Integer = 0
        Dim columnView1 As ColumnView = GridControl_Lista_Inmuebles.MainView
        Dim referencia01 As String
        Dim rowHandle As Long

        If columnView1.GetSelectedRows.Length = 0 Then
            MsgBox("Para editar un Inmueble tiene que seleccionarlo en la lista superior", MsgBoxStyle.Information, "No tenemos ningún Inmueble Seleccionado")
            Me.Cursor = Cursors.Default
            Exit Sub
        End If

        ' With several rows selected, only the first handle returned by the view is used.
        rowHandle = columnView1.GetSelectedRows.First
        referencia01 = columnView1.GetRowCellDisplayText(rowHandle, "Num").PadLeft(8, "0"c)


        ' Each check is followed by a one-second sleep on the UI thread. The exit comes when i
        ' reaches 6, so there are at most six checks and about six seconds of waiting. The card
        ' then opens even if the record is still reported as in use.
        Do While Revisa_Registro_Inmueble(referencia01) = True
            System.Threading.Thread.Sleep(1000)
            i += 1
            If i > 5 Then
                Exit Do
            End If
        Loop


        FI = New Ficha_Inmueble
        FI.referencia_seleccionada = referencia01
        ' The shared flag is cleared before every card opens from this form.
        INMUEBLE_NUEVO_GUARDADO = False

        FI.StartPosition = FormStartPosition.CenterScreen
        FI.Show()

        Me.Cursor = Cursors.Default

    End Sub
    ''' <summary>
    ''' Returns True when the web service lists NumReg01 as an in-use property record ("I" type).
    ''' The current user's record number is read from record 1 of the local registration file and
    ''' sent with the order credentials.
    ''' </summary>
    Private Function Revisa_Registro_Inmueble(ByVal NumReg01 As String) As Boolean

        Dim TipoON, CadRegCliente01, TipoReg, NumReg02, RegistroControl01 As String
        Dim Contador01 As Integer
        Dim N_Reg As Long
        Dim RegInmu0 As String
        Dim EstadoOcupado01 As Boolean

        Dim Ruta_Estructura_Registro_Usuario As String = "C:\LorleTorCloud\Registro\RegistroUsuario.reg"

        Dim Archivo As Integer
        Archivo = FreeFile()

        Dim Registro_Usuario01 As New Estructura_RegistroUsuario
        FileClose(Archivo)
        FileOpen(Archivo, Ruta_Estructura_Registro_Usuario, OpenMode.Random, OpenAccess.ReadWrite, OpenShare.Shared, Len(Registro_Usuario01))

        FileGet(Archivo, Registro_Usuario01, 1)
        FileClose(Archivo)
        RegistroControl01 = Registro_Usuario01.NumeroRegistroActual.ToString
        ' N_Reg receives the numeric value but is not read again. The service gets the trimmed
        ' text form.
        N_Reg = Val(RegistroControl01)
        TipoON = ""

        Dim ficheroServicio01 As New Servicio_LorleTor.Service1
        ficheroServicio01.Url = URL_Servicios

        Try
            TipoON = ficheroServicio01.Revisa_Registro(PEDIDO_NUMERO, CLAVE_LARGA_PEDIDO, RegistroControl01.Trim)

        Catch ex As Exception
            ' A failed service call leaves an empty reply, so the record is reported as not busy
            ' and the caller stops waiting.
            TipoON = ""
        End Try

        EstadoOcupado01 = False
        ' The reply is a run of 18-character blocks. The first character is the type and
        ' characters 3 to 10 hold the record number. Step 18 moves from block to block, and Mid$
        ' on a short last block just returns fewer characters.
        For n = 1 To Len(TipoON) Step 18
            CadRegCliente01 = Mid$(TipoON, n, 18)
            TipoReg = Mid$(CadRegCliente01, 1, 1)
            NumReg02 = Mid$(CadRegCliente01, 2, 1)
            RegInmu0 = Mid$(CadRegCliente01, 3, 8)
            Contador01 = Val(RegInmu0)

            ' Both sides go through Val, so "00000045" in the reply matches "45" or "00000045"
            ' from the caller.
            If Contador01 = Val(NumReg01) And TipoReg = "I" Then
                EstadoOcupado01 = True
            End If
        Next
        Return EstadoOcupado01

    End Function
    ''' <summary>
    ''' Opens a card for referenciaSeleccionada without the busy check that the edit button
    ''' performs.
    ''' </summary>
    Private Sub ListView_Lista_Inmuebles_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim FI As New Ficha_Inmueble
        FI.referencia_seleccionada = referenciaSeleccionada
        INMUEBLE_NUEVO_GUARDADO = False

        FI.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        FI.Show()
    End Sub
    ''' <summary>
    ''' Sends the grid, as currently filtered and sorted, to the DevExpress print routine.
    ''' </summary>
    Private Sub Picture_Impresora_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Picture_Impresora.Click
        GridControl_Lista_Inmuebles.Print()
    End Sub
    ''' <summary>
    ''' Scans every record of Inmuebles01.dat and copies each one whose reference matches ref
    ''' (trimmed, ignoring case) into the shared INMUEBLE_PUBLICIDAD. The loop does not stop early,
    ''' so the last matching record wins. On no match or a load error it returns False and leaves
    ''' INMUEBLE_PUBLICIDAD unchanged.
    ''' </summary>
    Friend Shared Function cargaInmueblePublicidad(ByVal ref As String) As Boolean
        Dim EST_INMU01 As New Estructura_Inmueble01
        Dim Contador As Long
        Dim respuesta As Boolean = False

        Dim Ruta_01 As String = Ruta & "Data\Inmuebles01.dat"
        Dim FICH_INMU01 As Integer

        Try
            FICH_INMU01 = FreeFile()
            FileClose(FICH_INMU01)
            FileOpen(FICH_INMU01, Ruta_01, OpenMode.Random, OpenAccess.ReadWrite, OpenShare.Shared, Len(EST_INMU01))
            For Contador = 1 To LOF(FICH_INMU01) / Len(EST_INMU01)
                'leemos registro de inmuebles a partir de longitudes
                FileGet(FICH_INMU01, EST_INMU01, Contador)
                If EST_INMU01.REFERENCIA.Trim.ToUpper = ref.Trim.ToUpper Then
                    INMUEBLE_PUBLICIDAD = EST_INMU01
                    respuesta = True
                End If
            Next
            FileClose(FICH_INMU01)
        Catch ex As Exception
            FileClose(FICH_INMU01)
            MsgBox("Se ha producido un error en la carga de los datos del inmueble solicitado. ", MsgBoxStyle.Critical, "Error de carga.")
        End Try
        Return respuesta

    End Function
    ''' <summary>
    ''' Shows every property only when the situation combo is on its first entry and the first items
    ''' of both checked lists are checked. Any other combination falls back to the ordinary filter
    ''' handler.
    ''' </summary>
    Private Sub Button_VerTodo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_VerTodo.Click

        'se cargan los criterios de seleccion para habilitar la seleccion manual
        '1.-inmueble de oferta
        '2.- poblacion del inmueble
        '3.- el tipo de inmueble
        If Me.ComboBox_Situacion_Inmueble.SelectedIndex <> 0 Then
            'si la opccion no es inmuebles de oferta, se aplica el filtro normal
            Button_Aplicar_Filtro_Click(Me.Button_Aplicar_Filtro, EventArgs.Empty)
        Else
            'si el inmueble es de oferta
            'comprobamos si esta la seleccion de mostrar para la venta
            If Me.CheckedListBoxControl1.Items(0).CheckState = CheckState.Unchecked Then
                ' The first checked-list item is unchecked, so the normal filter runs instead.
                Me.Button_Aplicar_Filtro_Click(Me.Button_Aplicar_Filtro, EventArgs.Empty)
            Else
                'comprobamos si están seleccionados los tipos de inmuebles
                If Me.CheckedListBox_Tipos_de_Inmuebles.Items(0).CheckState = CheckState.Unchecked Then
                    ' Same fallback when the first property-type item is unchecked.
                    Me.Button_Aplicar_Filtro_Click(Me.Button_Aplicar_Filtro, EventArgs.Empty)
                Else
                    'Si llegamos aquí entonces tenemos seleccionada la opcion:
                    'MOSTRAR INMUEBLES DE OFERTA
                    Me.Cursor = Cursors.WaitCursor

                    'AQUI LLAMAMOS A UN PROCEDIMIENTO PARA HACER EL FILTRO DIRECTO SIN SELECCIÓN MANUAL DEL USUARIO

                    'declaramos e implementamos un dataTable para pasar a la grilla
                    Dim ListaClientes As DataTable = CreateData_Lista_Todos_los_Inmuebles() 'declaramos e implementamos un DataTable para crear la lista de inmuebles

                    'Asignamos el DataSource Con La Lista_Inmuebles
                    GridControl_Lista_Inmuebles.DataSource = ListaClientes 'DataTable
                    Dim b = GridControl_Lista_Inmuebles.DataBindings
                    ' As in the filter handler, the count shown is the view's row count after grid
                    ' filtering.
                    Label1_Numero_Inmuebles.Text = GridView1.RowCount.ToString 'mostramos el número de inmuebles seleccionados

                    Me.Cursor = Cursors.Default

                End If
            End If
        End If

    End Sub
End Class
