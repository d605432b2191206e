' Lists property records in a DevExpress grid and lets the user filter them by type, rename grid
' column captions, and return a chosen record number to a visit. Helper functions take a string of
' 8-character record numbers, read each one from a fixed-length random-access file, and join the
' names or phones with "; ". Captions are renamed in three steps: a mouse-down in the header band
' shows a button over the column, a timer hides it again, and clicking it places a combo over the
' header. The NoModifica and NoModifica02 flags stop handlers from reacting to values the code
' sets itself. Two buttons copy Inmuebles01.dat and Propietarios01.dat into compacted "_2" files.
Imports System.Data.OleDb
Imports System.IO
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.Utils


Partial Public Class Gestion_Inmuebles
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' True only while Button_ModificarColumna_Click preselects the combo, so
    ''' comboCamposGenerico_SelectedIndexChanged does not rename a column during that programmatic
    ''' selection.
    ''' </summary>
    Dim NoModifica As Boolean
    ''' <summary>
    ''' Caption and index of the header column found by GridView1_MouseDown, used later when the
    ''' combo is opened and when the new caption is applied.
    ''' </summary>
    Dim NombreColumnaModificar As String
    Dim NumeroColumnaModificar As Int32


#Region "Gestion de Inmuebles"
    ''' <summary>
    ''' RefPro01 holds record numbers in 8-character groups, for example "0000000300000012" means
    ''' records 3 and 12. Each record is read from Propietarios01.dat, giving "Name3; Name12". A
    ''' string shorter than 8 characters returns "" without opening the file.
    ''' </summary>
    Private Function Devuelve_Lista_Propietarios(ByVal RefPro01 As String) As String
        Dim Num_Prop As Int32
        Dim im2 As Int32
        Dim Nombre_Prop As String
        Dim Registro01 As New Estructura_Propietario01
        Dim Archivo As String
        Dim i As Int32

        If Len(RefPro01) < 8 Then
            Devuelve_Lista_Propietarios = ""
            Exit Function
        End If
        ' The result also serves as a flag: while it is still empty, the next name is added
        ' without a leading separator.
        Devuelve_Lista_Propietarios = ""

        Archivo = RUTA_LOCAL & "\Data\" & "Propietarios01.dat"

        ' The record length passed to FileOpen is the structure length, so FileGet record N starts
        ' at byte (N-1) times that length.
        im2 = FreeFile()
        FileClose(im2)
        'abrimos el archivo para leer los datos
        FileOpen(im2, Archivo, OpenMode.Random, OpenAccess.ReadWrite, OpenShare.Shared, Len(Registro01))


        ' Cleaning happens after the length check. A string that gets shorter here can yield fewer
        ' groups, and a final group of fewer than 8 characters is still parsed by Val.
        RefPro01 = LimpiaCaracteres(RefPro01).Trim

        For i = 1 To Len(RefPro01) Step 8

            'buscamos el propietario
            Num_Prop = Val(Mid(RefPro01, i, 8))

            ' LOF divided by the record length is the record count. With a 2000-byte file and
            ' 200-byte records, only numbers 1 to 10 are read; 0, non-numeric groups and
            ' out-of-range numbers are skipped silently.
            If Num_Prop > 0 And Num_Prop <= LOF(im2) / Len(Registro01) Then
                'leemos el archivo
                FileGet(im2, Registro01, Num_Prop)

                'y el nombre

                Nombre_Prop = Registro01.Nombre_Apellidos.Trim

                'añadimos el nombre del propietario.

                If Devuelve_Lista_Propietarios = "" Then
                    Devuelve_Lista_Propietarios = Nombre_Prop.Trim
                Else
                    Devuelve_Lista_Propietarios = Devuelve_Lista_Propietarios & "; " & Nombre_Prop.Trim
                End If
            End If

        Next

        'cerramos el archivo.
        FileClose(im2)

    End Function

    ''' <summary>
    ''' Same lookup as Devuelve_Lista_Propietarios but against Clientes01.dat. The reference string
    ''' is sliced as given, without the LimpiaCaracteres cleaning.
    ''' </summary>
    Private Function Devuelve_Lista_Clientes(ByVal RefCli01 As String) As String
        Dim Num_clie As Int32
        Dim im2 As Int32
        Dim Nombre_Clie As String
        Dim Registro01 As New Estructura_Clientes01
        Dim Archivo As String
        Dim i As Int32

        If Len(RefCli01) < 8 Then
            Devuelve_Lista_Clientes = ""
            Exit Function
        End If
        Devuelve_Lista_Clientes = ""

        Archivo = RUTA_LOCAL & "\Data\Clientes01.dat"

        'abrimos el archivo para leer los datos
        im2 = FreeFile()
        FileClose(im2)
        FileOpen(im2, Archivo, OpenMode.Random, OpenAccess.ReadWrite, OpenShare.Shared, Len(Registro01))

        For i = 1 To Len(RefCli01) Step 8

            'buscamos el cliente
            Num_clie = Val(Mid(RefCli01, i, 8))

            ' Skips 0 and any number past the last record of Clientes01.dat.
            If Num_clie > 0 And Num_clie <= LOF(im2) / Len(Registro01) Then
                'leemos el archivo
                FileGet(im2, Registro01, Num_clie)

                'y el nombre

                Nombre_Clie = Registro01.Nombre_Apellidos.Trim

                'añadimos el nombre del cliente.

                If Devuelve_Lista_Clientes = "" Then
                    Devuelve_Lista_Clientes = Nombre_Clie.Trim
                Else
                    Devuelve_Lista_Clientes = Devuelve_Lista_Clientes & "; " & Nombre_Clie.Trim
                End If
            End If

        Next

        'cerramos el archivo.
        FileClose(im2)

    End Function

    'Devuelvo los telefonos de los propietarios.
    Private Function Devuelve_Lista_Telefonos_Propietarios(ByVal RefPro01 As String) As String
        ' Returns the Teléfono field of each owner record named in RefPro01, in group order,
        ' joined with "; ". Unlike the name lookup, the input is not cleaned before slicing.
        Dim Num_Prop As Int32
        Dim im2 As Int32
        Dim Telefonos As String
        Dim Registro01 As New Estructura_Propietario01
        Dim Archivo As String
        Dim i As Int32

        If Len(RefPro01) < 8 Then
            Devuelve_Lista_Telefonos_Propietarios = ""
            Exit Function
        End If
        Devuelve_Lista_Telefonos_Propietarios = ""

        Archivo = RUTA_LOCAL & "\Data\Propietarios01.dat"

        im2 = FreeFile()
        FileClose(im2)
        'abrimos el archivo para leer los datos
        FileOpen(im2, Archivo, OpenMode.Random, OpenAccess.ReadWrite, OpenShare.Shared, Len(Registro01))

        For i = 1 To Len(RefPro01) Step 8

            'buscamos el propietario
            Num_Prop = Val(Mid(RefPro01, i, 8))

            ' Same range test as the name lookup, so an invalid number adds nothing, not even a
            ' separator.
            If Num_Prop > 0 And Num_Prop <= LOF(im2) / Len(Registro01) Then
                'leemos el archivo
                FileGet(im2, Registro01, Num_Prop)

                'y el telefono

                Telefonos = Registro01.Teléfono.Trim

                'añadimos el telefono del propietario.

                If Devuelve_Lista_Telefonos_Propietarios = "" Then
                    ' A blank phone while the result is still empty leaves it empty, so the next
                    ' phone becomes the first entry. A blank phone later on appends "; " with
                    ' nothing after it.
                    Devuelve_Lista_Telefonos_Propietarios = Telefonos.Trim

                Else
                    Devuelve_Lista_Telefonos_Propietarios = Devuelve_Lista_Telefonos_Propietarios & "; " & Telefonos.Trim

                End If
            End If

        Next

        'cerramos el archivo.
        FileClose(im2)

    End Function


    ''' <summary>
    ''' Rebuilds the ListView from scratch: one header per DataTable column, captioned from Caption,
    ''' then one item per row. The first cell becomes the item text and the remaining cells become
    ''' subitems in column order.
    ''' </summary>
    Private Sub fillList(ByVal list As ListView, ByVal tabla As DataTable)
        Dim nc As ColumnHeader
        Dim c As DataColumn
        Dim r As DataRow
        Dim vi As ListViewItem
        list.Items.Clear()
        list.Columns.Clear()
        For Each c In tabla.Columns
            nc = New ColumnHeader
            nc.Text = c.Caption
            If IsNumeric(c.DataType) Then nc.TextAlign = HorizontalAlignment.Right
            ' The "Propietario" column gets a wider header; every other column is 100 pixels.
            If nc.Text = "Propietario" Then
                nc.Width = 250
            Else
                nc.Width = 100
            End If


            list.Columns.Add(nc)
        Next
        For Each r In tabla.Rows
            vi = New ListViewItem
            vi.Text = r(0).ToString
            For i = 1 To tabla.Columns.Count - 1
                vi.SubItems.Add(r(i).ToString)
            Next
            list.Items.Add(vi)
        Next
        list.ResumeLayout()
    End Sub


    ''' <summary>
    ''' Applies the caption picked in the combo to the column stored by GridView1_MouseDown, then
    ''' hides the combo.
    ''' </summary>
    Private Sub comboCamposGenerico_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles comboCamposGenerico.SelectedIndexChanged

        'Esto es para que no entre cuando le cargo el COMBOBOX
        If NoModifica = True Then
            Exit Sub
        End If


        GridView1.Columns(NumeroColumnaModificar).Caption = comboCamposGenerico.Text

        comboCamposGenerico.Visible = False

        ' Refresh plus DoEvents lets the new caption and the hidden combo paint before
        ' Modifica_Caracteristicas_Listado runs.
        Me.Refresh()
        System.Windows.Forms.Application.DoEvents()

        Modifica_Caracteristicas_Listado()


    End Sub

    ''' <summary>
    ''' Records the last mouse position in xMouse and yMouse below.
    ''' </summary>
    Private Sub ListView_Lista_Inmuebles_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        xMouse = e.X
        yMouse = e.Y
    End Sub

    Dim xMouse As Integer
    Dim yMouse As Integer

    ''' <summary>
    ''' A double-click on the grid behaves exactly like pressing the edit button.
    ''' </summary>
    Private Sub GridControl_Lista_Inmuebles_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles GridControl_Lista_Inmuebles.DoubleClick
        Button_Editar_Seleccionado_Click(Button_Editar_Seleccionado, EventArgs.Empty)
    End Sub

    ''' <summary>
    ''' Treats a click in the top 20 pixels of the grid as a header click and finds the column under
    ''' it. It adds up VisibleWidth until the total passes e.X. With widths 100, 150 and 80, a click
    ''' at X=180 passes on the second column, giving left 100 and width 150.
    ''' </summary>
    Private Sub GridView1_MouseDown(sender As Object, e As MouseEventArgs) Handles GridView1.MouseDown

        Dim Posicion_Columna_X_Actual As Int32
        Dim ancho_CeldaAux As Int32

        Posicion_Columna_X_Actual = 0
        ancho_CeldaAux = 0

        If e.Y < 20 Then

            For i = 0 To GridView1.Columns.Count - 1

                Posicion_Columna_X_Actual = Posicion_Columna_X_Actual + GridView1.Columns(i).VisibleWidth

                ' If the click lies beyond the last column, no match is found. The loop ends with
                ' the total width and a width of 0, and the stored column name and index keep
                ' their previous values.
                If e.X < Posicion_Columna_X_Actual Then
                    Posicion_Columna_X_Actual = Posicion_Columna_X_Actual - GridView1.Columns(i).VisibleWidth
                    ancho_CeldaAux = GridView1.Columns(i).VisibleWidth
                    NombreColumnaModificar = GridView1.Columns(i).Caption
                    NumeroColumnaModificar = i
                    Exit For
                End If

            Next

            ' The button is placed in form coordinates, the grid offset plus the column's left
            ' edge, just under the header row.
            Button_ModificarColumna.Left = Posicion_Columna_X_Actual + GridControl_Lista_Inmuebles.Left
            Button_ModificarColumna.Top = GridControl_Lista_Inmuebles.Location.Y + 20
            Button_ModificarColumna.Width = ancho_CeldaAux
            Button_ModificarColumna.Height = 18

            Button_ModificarColumna.Visible = True

            ' The timer hides the button again if it is not clicked in time.
            Timer_ModificarColumna.Enabled = True

        End If

    End Sub

    Private Sub Timer_ModificarColumna_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer_ModificarColumna.Tick
        ' One-shot: the timer disables itself on the first tick, so the button stays for a single
        ' interval.
        Timer_ModificarColumna.Enabled = False
        Button_ModificarColumna.Visible = False

    End Sub

    ''' <summary>
    ''' Puts the combo exactly where the temporary button was, with the same size, and preselects
    ''' the entry equal to the column's current caption. If no entry matches, the previous selection
    ''' stays.
    ''' </summary>
    Private Sub Button_ModificarColumna_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_ModificarColumna.Click
        Dim i As Int32
        Dim punto As System.Drawing.Point

        Button_ModificarColumna.Visible = False

        punto.X = Button_ModificarColumna.Left
        punto.Y = Button_ModificarColumna.Top

        With comboCamposGenerico
            .Location = punto
            .Width = Button_ModificarColumna.Width
            .Height = Button_ModificarColumna.Height
        End With

        comboCamposGenerico.Visible = True
        comboCamposGenerico.BringToFront()

        ' The programmatic SelectedIndex change raises SelectedIndexChanged, which must not rename
        ' the column; the flag makes that handler exit early.
        NoModifica = True
        For i = 0 To comboCamposGenerico.Items.Count - 1
            If NombreColumnaModificar = comboCamposGenerico.Items(i) Then
                comboCamposGenerico.SelectedIndex = i
                Exit For
            End If
        Next
        NoModifica = False

    End Sub

    Private Sub Button_CerrarInmueble_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_CerrarInmueble.Click

        ' Hide keeps the form instance and its state instead of disposing it.
        Me.Hide()
    End Sub


    Private Sub TextBox_Criterio_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_Criterio.TextChanged


    End Sub

    ''' <summary>
    ''' Copies Inmuebles01.dat into Inmuebles01_2.dat, keeping only records whose
    ''' Situación_del_Inmueble is not blank. The source file is left as it is.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim Registro01 As New Estructura_Inmueble01
        Dim Registro01_2 As Estructura_Inmueble01
        Dim NumRegistros As Int32
        Dim im2 As Int32
        Dim Archivo As String
        Dim i As Int32
        Dim Archivo2 As String
        Dim im3 As Int32


        'aqui volvemos a guardar los inmuebles.
        Archivo = Ruta & "Data\Inmuebles01.dat"

        'abrimos el archivo para leer los datos
        im2 = FreeFile()

        FileClose(im2)
        ' This path is built from Ruta, whereas the lookup functions above use RUTA_LOCAL &
        ' "\Data\".
        FileOpen(im2, Archivo, OpenMode.Random, OpenAccess.ReadWrite, OpenShare.Shared, Len(Registro01))

        'este registro esta vacio y solo me sirve para poner los datos
        Registro01_2 = New Estructura_Inmueble01


        Archivo2 = Ruta & "Data\Inmuebles01_2.dat"

        ' Random-mode writes do not truncate a file, so an old copy is deleted first. Otherwise
        ' records from an older, longer copy would remain after the new ones.
        If File.Exists(Archivo2) Then
            File.Delete(Archivo2)

        End If

        'abrimos el archivo para guardar los datos
        im3 = FreeFile()

        FileClose(im3)
        FileOpen(im3, Archivo2, OpenMode.Random, OpenAccess.ReadWrite, OpenShare.Shared, Len(Registro01_2))

        ' i numbers the output records, so kept records are packed without gaps. If source records
        ' 1 to 3 have record 2 blank, source 3 becomes output record 2.
        i = 0
        For NumRegistros = 1 To LOF(im2) / Len(Registro01)

            FileGet(im2, Registro01, NumRegistros)

            If Limpia(Registro01.Situación_del_Inmueble).Trim <> "" Then

                'Escribimos los datos.
                i = i + 1
                Registro01_2 = Registro01

                FilePut(im3, Registro01_2, i)

            End If

        Next

        'cerramos el archivo.
        FileClose(im2)
        FileClose(im3)




    End Sub

    ''' <summary>
    ''' Copies Propietarios01.dat into Propietarios01_2.dat, keeping records whose cleaned
    ''' REFERENCIA has a nonzero numeric value. "00000005" is kept; blank or non-numeric text gives
    ''' Val 0 and is dropped.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim NumRegistros As Int32
        Dim i As Int32
        Dim Registro01 As New Estructura_Propietario01
        Dim Registro01_2 As New Estructura_Propietario01
        Dim im2 As Int32
        Dim Archivo As String
        Dim Archivo2 As String
        Dim im3 As Int32

        'aqui volvemos a guardar los propietarios.
        Archivo = Ruta & "Data\Propietarios01.dat"

        'abrimos el archivo para leer los datos
        im2 = FreeFile()

        FileClose(im2)
        FileOpen(im2, Archivo, OpenMode.Random, OpenAccess.ReadWrite, OpenShare.Shared, Len(Registro01))

        ' The output is deleted before writing for the same truncation reason as in Button1_Click.
        Archivo2 = Ruta & "Data\Propietarios01_2.dat"

        If File.Exists(Archivo2) Then
            File.Delete(Archivo2)

        End If

        'abrimos el archivo para guardar los datos
        im3 = FreeFile()

        FileClose(im3)
        FileOpen(im3, Archivo2, OpenMode.Random, OpenAccess.ReadWrite, OpenShare.Shared, Len(Registro01_2))


        ' Records are renumbered as they are packed. Since the lookup functions address owners by
        ' record position, numbers valid for the source file can point to different owners in the
        ' copy.
        i = 0
        For NumRegistros = 1 To LOF(im2) / Len(Registro01)

            FileGet(im2, Registro01, NumRegistros)

            If Val(Limpia(Registro01.REFERENCIA).Trim) <> 0 Then

                'Escribimos los datos.
                i = i + 1
                Registro01_2 = Registro01
                FilePut(im3, Registro01_2, i)

            End If

        Next

        'cerramos el archivo.
        FileClose(im2)
        FileClose(im3)

    End Sub


    Private Sub Picture_Impresora_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles Picture_Impresora.MouseHover

        ' The tooltip title is set each time the pointer rests on the printer image.
        ToolTipController1.SetTitle(Picture_Impresora, "Pulse para imprimir la lista de Inmuebles")
        ToolTipController1.Active = True

    End Sub

    Private Sub Picture_Impresora_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Picture_Impresora.MouseLeave

        ' After the pointer leaves, the tooltip's auto-pop delay is set to 1000 ms.
        ToolTipController1.AutoPopDelay = 1000

    End Sub

    Private Sub CheckBox2_CheckedChanged(sender As Object, e As EventArgs)

    End Sub

    ''' <summary>
    ''' Fills the type checklist from Tipos_de_Inmuebles.dat in file order. Records flagged
    ''' BORRADO_SI are skipped, as are those whose Visible is not exactly "SI".
    ''' </summary>
    Private Sub Carga_Tipos_de_Inmuebles()

        Dim Archivo As String
        Dim ImInmuebles As Int32
        Dim Registro As New Estructura_Tipos_de_Inmuebles
        Dim i As Int32


        Archivo = RUTA_LOCAL & "\Data\" & "Tipos_de_Inmuebles.dat"

        'abrimos el archivo 
        ImInmuebles = FreeFile()
        FileClose(ImInmuebles)

        FileOpen(ImInmuebles, Archivo, OpenMode.Random, OpenAccess.ReadWrite, OpenShare.Shared, Len(Registro))

        CheckedListBox_Tipos_de_Inmuebles.Items.Clear()

        For i = 1 To LOF(ImInmuebles) / Len(Registro)

            'cogemos los datos
            FileGet(ImInmuebles, Registro, i)

            'si esta borrado no lo ponemos
            If Registro.BORRADO = BORRADO_SI Then
                Continue For

            Else

                If Registro.Visible = "SI" Then

                    CheckedListBox_Tipos_de_Inmuebles.Items.Add(Registro.Tipo_Inmueble.Trim, CheckState.Unchecked)

                End If

            End If

        Next

        'Habilitamos el primer item (Todos)
        CheckedListBox_Tipos_de_Inmuebles.Items(0).CheckState = CheckState.Checked

        'cerramos el archivo.
        FileClose(ImInmuebles)

    End Sub
    ''' <summary>
    ''' True while CheckedListBox_Tipos_de_Inmuebles_ItemChecking changes check states itself, so
    ''' its own changes are ignored by that handler.
    ''' </summary>
    Dim NoModifica02 As Boolean

    ''' <summary>
    ''' Makes item 0 exclusive of the rest. Checking any other item unchecks item 0 and shows the
    ''' invert button; checking item 0 unchecks all the others and hides it. Unchecking is not
    ''' handled, so every item can end up unchecked.
    ''' </summary>
    Private Sub CheckedListBox_Tipos_de_Inmuebles_ItemChecking(sender As Object, e As ItemCheckingEventArgs) Handles CheckedListBox_Tipos_de_Inmuebles.ItemChecking

        'Si es el procesamiento del Inmueble no entro.
        If NoModifica02 = True Then
            Exit Sub
        End If

        If e.NewValue = CheckState.Checked Then

            NoModifica02 = True

            If e.Index <> 0 Then
                CheckedListBox_Tipos_de_Inmuebles.Items(0).CheckState = CheckState.Unchecked
                Button_InvertirSeleccion.Visible = True
            Else
                For i = 1 To CheckedListBox_Tipos_de_Inmuebles.Items.Count - 1
                    CheckedListBox_Tipos_de_Inmuebles.Items(i).CheckState = CheckState.Unchecked
                Next

                Button_InvertirSeleccion.Visible = False
            End If

            NoModifica02 = False

        End If

    End Sub

    ''' <summary>
    ''' Same exclusive rule as the handler above, without the invert button. This handler sets
    ''' NoModifica02 but does not test it itself.
    ''' </summary>
    Private Sub CheckedListBoxControl1_ItemChecking(sender As Object, e As ItemCheckingEventArgs) Handles CheckedListBoxControl1.ItemChecking


        If e.NewValue = CheckState.Checked Then

            NoModifica02 = True

            If e.Index <> 0 Then
                CheckedListBoxControl1.Items(0).CheckState = CheckState.Unchecked

            Else
                For i = 1 To CheckedListBoxControl1.Items.Count - 1
                    CheckedListBoxControl1.Items(i).CheckState = CheckState.Unchecked
                Next

            End If

            NoModifica02 = False

        End If

    End Sub

    ''' <summary>
    ''' Requires a selected grid row and uses only the first selected one. Its "Num" display text is
    ''' padded to 8 digits, for example "37" becomes "00000037".
    ''' </summary>
    Private Sub Button_AsociarInmueblealaVisita_Click(sender As Object, e As EventArgs) Handles Button_AsociarInmueblealaVisita.Click
        Dim i As Int32
        Dim FilaElegida As Long
        Dim NumInmueble As String

        Me.Cursor = Cursors.WaitCursor

        'Asociamos esta visita al Inmueble Seleccionado
        Dim view As ColumnView = CType(GridControl_Lista_Inmuebles.MainView, ColumnView)

        If view.GetSelectedRows.Length = 0 Then
            MsgBox("Para asociar un Inmueble a la visita tiene que seleccionarlo en la lista superior", vbInformation, "No tenemos ningún Inmueble Seleccionado")
            Me.Cursor = Cursors.Default
            Exit Sub

        End If

        FilaElegida = view.GetSelectedRows.First

        NumInmueble = view.GetRowCellDisplayText(FilaElegida, "Num").PadLeft(8, "0"c)

        ' Waits while Revisa_Registro_Inmueble returns True, sleeping one second per pass on the
        ' UI thread. i goes 1 to 6, so the wait stops after at most about six seconds.
        While Revisa_Registro_Inmueble(NumInmueble)
            Threading.Thread.Sleep(1000)
            i += 1
            If i > 5 Then Exit While
        End While
        ' The number is stored whether or not the wait loop ended early, and the form then closes.
        NumInmuebleAsociadoaVisita = Val(NumInmueble)

        Me.Cursor = Cursors.Default
        'y me cierro
        Me.Close()

    End Sub

    Dim PrimeraPintada As Boolean

    ''' <summary>
    ''' While PrimeraPintada is True, the next paint moves focus to the search box and clears the
    ''' flag, so later repaints do not take focus again.
    ''' </summary>
    Private Sub Gestion_Inmuebles_Paint(sender As Object, e As PaintEventArgs) Handles Me.Paint

        If PrimeraPintada Then
            PrimeraPintada = False
            TextBox_Criterio.Focus()

        End If


    End Sub

    ''' <summary>
    ''' Flips the check state of every type except item 0, which stays as it is.
    ''' </summary>
    Private Sub Button_InvertirSeleccion_Click(sender As Object, e As EventArgs) Handles Button_InvertirSeleccion.Click
        For n = 1 To CheckedListBox_Tipos_de_Inmuebles.Items.Count - 1

            If CheckedListBox_Tipos_de_Inmuebles.Items(n).CheckState = CheckState.Unchecked Then
                CheckedListBox_Tipos_de_Inmuebles.Items(n).CheckState = CheckState.Checked
            Else
                CheckedListBox_Tipos_de_Inmuebles.Items(n).CheckState = CheckState.Unchecked
            End If
        Next

    End Sub

    ''' <summary>
    ''' Focus highlighting: beige while the combo has focus, white again on LostFocus. The
    ''' Dormitorios and Baños combos below follow the same pattern.
    ''' </summary>
    Private Sub ComboBox_Zona_GotFocus(sender As Object, e As EventArgs) Handles ComboBox_Zona.GotFocus
        ComboBox_Zona.BackColor = Color.Beige

    End Sub

    Private Sub ComboBox_Zona_KeyPress(sender As Object, e As KeyPressEventArgs) Handles ComboBox_Zona.KeyPress
        ' Replacing the typed character with Chr(0) discards keystrokes, so a value can only be
        ' picked from the list. The Dormitorios and Baños KeyPress handlers do the same.
        e.KeyChar = Chr(0)


    End Sub

    Private Sub ComboBox_Zona_LostFocus(sender As Object, e As EventArgs) Handles ComboBox_Zona.LostFocus
        ComboBox_Zona.BackColor = Color.White

    End Sub

    Private Sub ComboBox_Dormitorios_GotFocus(sender As Object, e As EventArgs) Handles ComboBox_Dormitorios.GotFocus
        ComboBox_Dormitorios.BackColor = Color.Beige

    End Sub

    Private Sub ComboBox_Dormitorios_KeyPress(sender As Object, e As KeyPressEventArgs) Handles ComboBox_Dormitorios.KeyPress
        e.KeyChar = Chr(0)


    End Sub

    Private Sub ComboBox_Dormitorios_LostFocus(sender As Object, e As EventArgs) Handles ComboBox_Dormitorios.LostFocus
        ComboBox_Dormitorios.BackColor = Color.White

    End Sub

    Private Sub ComboBox_Baños_GotFocus(sender As Object, e As EventArgs) Handles ComboBox_Baños.GotFocus
        ComboBox_Baños.BackColor = Color.Beige

    End Sub

    Private Sub ComboBox_Baños_KeyPress(sender As Object, e As KeyPressEventArgs) Handles ComboBox_Baños.KeyPress
        e.KeyChar = Chr(0)

    End Sub

    Private Sub ComboBox_Baños_LostFocus(sender As Object, e As EventArgs) Handles ComboBox_Baños.LostFocus
        ComboBox_Baños.BackColor = Color.White

    End Sub


#End Region

End Class
