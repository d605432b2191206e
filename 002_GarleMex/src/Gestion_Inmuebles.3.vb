' The property list's load, its two lists (the search and "list all"), the column whose caption
' names the field it shows, and "Nuevo Inmueble". The lists read Data\Inmuebles01.dat; the
' column "Num" is the record number, which the edit and visit buttons read.
Imports System.IO

Partial Public Class Gestion_Inmuebles

    ' The fields a column of the list may show: the caption chosen in comboCamposGenerico.
    Private Const Campos_del_Listado As String = "Propietario|Teléfono Propietario|Compradores|Inquilinos|Precio Venta|Importe Alquiler|Metros Construidos|Metros Útiles|Metros Totales|Tipo Inmueble|Año Construcción|Situación|Calle|Localidad|Provincia|Zona|Dormitorios|Baños|Referencia Inmobiliaria|Referencia Catastral|Fecha de Alta"

    Private Sub Gestion_Inmuebles_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' The logo is handled as on the tools form: the Bitmap copy lets the stream close while
        ' the picture box keeps the image.
        If File.Exists("C:\LorleTorCloud\LOGOTIPO.JPG") Then
            Dim Logotipo As New FileStream("C:\LorleTorCloud\LOGOTIPO.JPG", FileMode.Open, FileAccess.Read)
            Using Imagen_Leida As Image = Image.FromStream(Logotipo)
                Picture_LogoCliente.Image = New Bitmap(Imagen_Leida)
            End Using
            Logotipo.Close()
        End If

        ' The lists are sorted, so the entries for all (" Todos ", " Todas") come first.
        Combo_Tipo_Busqueda.Items.AddRange(Split(Buscar_Inmueble_Por(), "|"))
        Combo_Tipo_Busqueda.SelectedIndex = 0
        ComboBox_Situacion_Inmueble.Items.AddRange(Split(Situacion_Inmueble_Venta_o_Alquiler(), "|"))
        ComboBox_Situacion_Inmueble.SelectedIndex = 0

        ' Index 0 of the zone, bedroom and bathroom lists is the entry for all, which
        ' Cumple_el_Filtro reads as no filter.
        ComboBox_Zona.Items.Add(" Todas")
        ComboBox_Zona.Items.AddRange(Zonas_del_Fichero())
        ComboBox_Zona.SelectedIndex = 0
        ComboBox_Dormitorios.Items.Add(" Todos")
        ComboBox_Baños.Items.Add(" Todos")
        For Numero = 1 To 9
            ComboBox_Dormitorios.Items.Add(Numero.ToString)
            ComboBox_Baños.Items.Add(Numero.ToString)
        Next
        ComboBox_Dormitorios.SelectedIndex = 0
        ComboBox_Baños.SelectedIndex = 0

        Carga_Tipos_de_Inmuebles()

        NoModifica = True
        comboCamposGenerico.Items.AddRange(Split(Campos_del_Listado, "|"))
        NoModifica = False

        PrimeraPintada = True

    End Sub

    ' The visible zones of Data\Zonas_GruposClientes.dat.
    Private Function Zonas_del_Fichero() As String()
        Dim Zona As New Estructura_Zonas_GruposClientes
        Dim Zonas As New List(Of String)
        Dim Fichero As Integer = FreeFile()
        FileClose(Fichero)
        FileOpen(Fichero, RUTA_LOCAL & "\Data\Zonas_GruposClientes.dat", OpenMode.Random, OpenAccess.ReadWrite, OpenShare.Shared, Len(Zona))
        ' Integer division counts whole records, so a file holding 10 records and part of another
        ' reads 10.
        For Registro = 1 To LOF(Fichero) \ Len(Zona)
            FileGet(Fichero, Zona, Registro)
            ' A zone is offered when its cleaned name is not blank, it is not deleted, and its
            ' Visible is anything but "NO", so a blank Visible still shows.
            If LimpiaCaracteres(Zona.Zonas).Trim <> "" And Zona.Zonas_BORRADO <> BORRADO_SI And Zona.Zonas_Visible <> "NO" Then
                Zonas.Add(LimpiaCaracteres(Zona.Zonas).Trim)
            End If
        Next
        FileClose(Fichero)
        Return Zonas.ToArray
    End Function

    Private Sub Button_Nuevo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Nuevo.Click

        Dim FI As New Ficha_Inmueble

        ' A new property has no documents, photos or videos yet.
        Numero_Registro_Foto = "00000000"
        Tipo_Registro_Foto = "IN"
        Numero_Registro_Documento = "00000000"
        Tipo_Registro_Documento = "IN"
        Numero_Registro_Video = "00000000"
        Tipo_Registro_Video = "IN"
        INMUEBLE_NUEVO_GUARDADO = False

        FI.referencia_seleccionada = ""
        FI.StartPosition = FormStartPosition.CenterScreen
        FI.Show()

    End Sub

    ''' <summary>
    ''' The filtered list: Lista_de_Inmuebles with the filters applied.
    ''' </summary>
    Private Function CreateData_Lista_los_Inmuebles_Especificos() As DataTable
        Return Lista_de_Inmuebles(True)
    End Function

    ''' <summary>
    ''' The "list all" list: the same reading without filters.
    ''' </summary>
    Private Function CreateData_Lista_Todos_los_Inmuebles() As DataTable
        Return Lista_de_Inmuebles(False)
    End Function

    ' The properties not deleted, newest first, those the filters let through when Filtrar is
    ' True; each column of the grid gets the field its caption names.
    Private Function Lista_de_Inmuebles(ByVal Filtrar As Boolean) As DataTable

        Dim Tabla As New DataTable
        Dim Inmueble As New Estructura_Inmueble01
        Dim Fichero As Integer

        ' The table takes one column per grid column, by FieldName, so it follows whatever columns
        ' the grid has.
        For Each Columna As DevExpress.XtraGrid.Columns.GridColumn In GridView1.Columns
            Tabla.Columns.Add(Columna.FieldName)
        Next

        Fichero = FreeFile()
        FileClose(Fichero)
        FileOpen(Fichero, Ruta & "Data\Inmuebles01.dat", OpenMode.Random, OpenAccess.ReadWrite, OpenShare.Shared, Len(Inmueble))

        ' Records are read from the last back to the first, so newer records come first: with 120
        ' records, record 120 is read first and record 1 last.
        For Registro As Integer = LOF(Fichero) \ Len(Inmueble) To 1 Step -1

            FileGet(Fichero, Inmueble, Registro)
            ' Deleted records and records with a blank reference are never listed, filtered or
            ' not.
            If Inmueble.BORRADO = BORRADO_SI Or LimpiaCaracteres(Inmueble.REFERENCIA).Trim = "" Then Continue For
            If Filtrar AndAlso Not Cumple_el_Filtro(Inmueble) Then Continue For

            Dim Fila As DataRow = Tabla.NewRow
            For Each Columna As DevExpress.XtraGrid.Columns.GridColumn In GridView1.Columns
                If Columna.FieldName = "Num" Then
                    ' Num holds the record number, which the edit and visit buttons and
                    ' Modifica_Caracteristicas_Listado read back.
                    Fila(Columna.FieldName) = Registro.ToString
                Else
                    Fila(Columna.FieldName) = Dato_de_la_Columna(Columna.Caption, Inmueble)
                End If
            Next
            Tabla.Rows.Add(Fila)

        Next

        FileClose(Fichero)

        Return Tabla

    End Function

    ' The situation, floors, types, zone, bedrooms and bathrooms chosen, then the criterion.
    Private Function Cumple_el_Filtro(ByVal Inmueble As Estructura_Inmueble01) As Boolean

        Dim Vale As Boolean

        ' Each filter applies only when its list is past index 0, and the first filter that fails
        ' ends the test with False.
        If ComboBox_Situacion_Inmueble.SelectedIndex > 0 AndAlso LimpiaCaracteres(Inmueble.Situación_del_Inmueble).Trim <> ComboBox_Situacion_Inmueble.Text.Trim Then Return False

        ' The last floor ("8") stands for the eighth and those above.
        If CheckedListBoxControl1.Items(0).CheckState = CheckState.Unchecked Then
            Vale = False
            For Indice = 1 To CheckedListBoxControl1.Items.Count - 1
                Dim Planta As String = CheckedListBoxControl1.Items(Indice).Value
                If CheckedListBoxControl1.Items(Indice).CheckState = CheckState.Checked AndAlso (Val(Inmueble.SituacionInmueble_Planta) = Val(Planta) Or (Planta = "8" And Val(Inmueble.SituacionInmueble_Planta) > 8)) Then Vale = True
            Next
            If Not Vale Then Return False
        End If

        ' Types are compared without regard to case, against the cleaned property type.
        If CheckedListBox_Tipos_de_Inmuebles.Items(0).CheckState = CheckState.Unchecked Then
            Vale = False
            For Indice = 1 To CheckedListBox_Tipos_de_Inmuebles.Items.Count - 1
                If CheckedListBox_Tipos_de_Inmuebles.Items(Indice).CheckState = CheckState.Checked AndAlso UCase(CheckedListBox_Tipos_de_Inmuebles.Items(Indice).Value.ToString.Trim) = UCase(LimpiaCaracteres(Inmueble.Tipo_Inmueble).Trim) Then Vale = True
            Next
            If Not Vale Then Return False
        End If

        If ComboBox_Zona.SelectedIndex > 0 AndAlso LimpiaCaracteres(Inmueble.SituacionInmueble_Zona).Trim <> ComboBox_Zona.Text.Trim Then Return False
        ' Val compares numbers, so "03" and "3" match.
        If ComboBox_Dormitorios.SelectedIndex > 0 AndAlso Val(Inmueble.Caracteristicas_Numero_Dormitorios) <> Val(ComboBox_Dormitorios.Text) Then Return False
        If ComboBox_Baños.SelectedIndex > 0 AndAlso Val(Inmueble.Caracteristicas_Numero_Baños) <> Val(ComboBox_Baños.Text) Then Return False

        ' With no criterion, the filters alone decide.
        If TextBox_Criterio.Text.Trim = "" Then Return True

        Return Cumple_el_Criterio(Inmueble)

    End Function

    ' The field chosen in Combo_Tipo_Busqueda starts with the criterion, ignoring case; for a list
    ' of owners or clients, one of them does.
    Private Function Cumple_el_Criterio(ByVal Inmueble As Estructura_Inmueble01) As Boolean

        ' The criterion is upper-cased once here, and each field value is upper-cased before
        ' StartsWith, so the match ignores case.
        Dim Criterio As String = TextBox_Criterio.Text.Trim.ToUpper
        Dim Propietarios As String = LimpiaCaracteres(Inmueble.REFERENCIA_PROPIETARIO).Trim
        Dim Campo As String = ""

        Select Case Combo_Tipo_Busqueda.Text
            Case "Año Construcción" : Campo = Inmueble.Caracteristicas_Año_Construcción
            Case "Calle" : Campo = Inmueble.SituacionInmueble_Calle
            Case "Letra" : Campo = Inmueble.SituacionInmueble_Letra
            Case "Localidad" : Campo = Inmueble.SituacionInmueble_Localidad
            Case "Número" : Campo = Inmueble.SituacionInmueble_Numero
            Case "Otras Instalaciones" : Campo = Inmueble.Instalaciones_Otras
            Case "Portal" : Campo = Inmueble.SituacionInmueble_Portal
            Case "Provincia" : Campo = Inmueble.SituacionInmueble_Provincia
            Case "Zona" : Campo = Inmueble.SituacionInmueble_Zona
            Case "Referencia del Inmueble" : Campo = Inmueble.REFERENCIA_INMOBILIARIA
            ' This is numeric equality, not a prefix match: criterion "12" matches reference
            ' 00000012 but not 00000123.
            Case "Referencia del Ordenador" : Return Val(Inmueble.REFERENCIA) = Val(Criterio)
            Case "Telefono Propietario" : Campo = Devuelve_Lista_Telefonos_Propietarios(Propietarios)
            Case "Codigo Postal Propietario", "Domicilio Propietario" : Campo = Devuelve_Lista_Datos_Propietarios(Propietarios, Combo_Tipo_Busqueda.Text)
            Case "Población Propietario" : Return compruebaPoblacionPropietario(Propietarios)
            Case "Provincia Propietario" : Return compruebaProvinciaPropietario(Propietarios)
            Case "Nombre y Apellidos Propietario" : Return compruebaNombrePropietario(Propietarios)
            Case "Nombre y Apellidos Cliente"
                ' The three client lists are joined and cut into 8-character references, so
                ' "0000001200000034" gives 00000012 and 00000034. The first client that matches
                ' ends the search.
                Dim Clientes As String = LimpiaCaracteres(Inmueble.REFERENCIA_CLIENTES_COMPRAR).Trim & LimpiaCaracteres(Inmueble.REFERENCIA_CLIENTES_ALQUILAN).Trim & LimpiaCaracteres(Inmueble.REFERENCIA_CLIENTES_INTERESADOS).Trim
                For Posicion = 1 To Len(Clientes) Step 8
                    If compruebaCliente(Mid(Clientes, Posicion, 8)) Then Return True
                Next
                Return False
        End Select

        ' A field may hold several values joined by "; ", and any one of them starting with the
        ' criterion is a match. A search type not listed above leaves the field empty, so it never
        ' matches.
        For Each Valor As String In Split(LimpiaCaracteres(Campo), "; ")
            If Valor.Trim.ToUpper.StartsWith(Criterio) Then Return True
        Next
        Return False

    End Function

    ' The address or the postcode of the owners of RefPro01 (8-character record numbers), joined
    ' by "; ".
    Private Function Devuelve_Lista_Datos_Propietarios(ByVal RefPro01 As String, ByVal Dato As String) As String

        Dim Propietario As New Estructura_Propietario01
        Dim Lista As New List(Of String)
        Dim Fichero As Integer = FreeFile()

        FileClose(Fichero)
        FileOpen(Fichero, RUTA_LOCAL & "\Data\Propietarios01.dat", OpenMode.Random, OpenAccess.ReadWrite, OpenShare.Shared, Len(Propietario))
        ' RefPro01 is cut into 8-character record numbers, and a number outside 1 to the file's
        ' record count is skipped.
        For Posicion = 1 To Len(RefPro01) Step 8
            Dim Numero As Integer = Val(Mid(RefPro01, Posicion, 8))
            If Numero > 0 And Numero <= LOF(Fichero) / Len(Propietario) Then
                FileGet(Fichero, Propietario, Numero)
                ' Any Dato other than "Domicilio Propietario" yields the postcode.
                Lista.Add(If(Dato = "Domicilio Propietario", Propietario.Dirección, Propietario.Codigo_Postal).Trim)
            End If
        Next
        FileClose(Fichero)

        ' With no owners, or none in range, the answer is "".
        Return String.Join("; ", Lista)

    End Function

    ' What the column captioned Campo shows for the property.
    Private Function Dato_de_la_Columna(ByVal Campo As String, ByVal Inmueble As Estructura_Inmueble01) As String

        Dim Dato As String = ""

        With Inmueble
            Select Case Campo
                Case "Propietario" : Dato = Devuelve_Lista_Propietarios(.REFERENCIA_PROPIETARIO)
                Case "Teléfono Propietario" : Dato = Devuelve_Lista_Telefonos_Propietarios(LimpiaCaracteres(.REFERENCIA_PROPIETARIO).Trim)
                Case "Compradores" : Dato = Devuelve_Lista_Clientes(LimpiaCaracteres(.REFERENCIA_CLIENTES_COMPRAR).Trim)
                Case "Inquilinos" : Dato = Devuelve_Lista_Clientes(LimpiaCaracteres(.REFERENCIA_CLIENTES_ALQUILAN).Trim)
                Case "Precio Venta" : Dato = .Ventas_Precio_Venta
                Case "Importe Alquiler" : Dato = .Alquiler_Importe_General
                Case "Metros Construidos" : Dato = .Caracteristicas_Metros_Costruidos
                Case "Metros Útiles" : Dato = .Caracteristicas_Metros_Utiles
                Case "Metros Totales" : Dato = .Caracteristicas_Metros_Totales
                Case "Tipo Inmueble" : Dato = .Tipo_Inmueble
                Case "Año Construcción" : Dato = .Caracteristicas_Año_Construcción
                Case "Situación" : Dato = .Situación_del_Inmueble
                ' Street and number share one column, separated by a space.
                Case "Calle" : Dato = .SituacionInmueble_Calle & " " & .SituacionInmueble_Numero
                Case "Localidad" : Dato = .SituacionInmueble_Localidad
                Case "Provincia" : Dato = .SituacionInmueble_Provincia
                Case "Zona" : Dato = .SituacionInmueble_Zona
                Case "Dormitorios" : Dato = .Caracteristicas_Numero_Dormitorios
                Case "Baños" : Dato = .Caracteristicas_Numero_Baños
                Case "Referencia Inmobiliaria" : Dato = .REFERENCIA_INMOBILIARIA
                Case "Referencia Catastral" : Dato = .Referencia_Catastral
                Case "Fecha de Alta" : Dato = .Fecha_de_Alta_Inmueble
            End Select
        End With

        ' Every value goes through LimpiaCaracteres and Trim, and a caption that is not listed
        ' gives "".
        Return LimpiaCaracteres(Dato).Trim

    End Function

    ' The column whose caption was changed shows the field it now names, read again for each
    ' property of the list.
    Private Sub Modifica_Caracteristicas_Listado()

        ' TryCast gives Nothing until a list has been loaded, and the method then does nothing.
        Dim Tabla As DataTable = TryCast(GridControl_Lista_Inmuebles.DataSource, DataTable)
        Dim Columna As DevExpress.XtraGrid.Columns.GridColumn = GridView1.Columns(NumeroColumnaModificar)
        Dim Inmueble As New Estructura_Inmueble01
        Dim Fichero As Integer

        ' The Num column is never rewritten, because it is the key the records are read back by.
        If Tabla Is Nothing OrElse Columna.FieldName = "Num" Then Exit Sub

        Fichero = FreeFile()
        FileClose(Fichero)
        FileOpen(Fichero, Ruta & "Data\Inmuebles01.dat", OpenMode.Random, OpenAccess.ReadWrite, OpenShare.Shared, Len(Inmueble))
        For Each Fila As DataRow In Tabla.Rows
            ' Each row reads its own record again by Num, and only this column's cells change.
            FileGet(Fichero, Inmueble, CInt(Fila("Num")))
            Fila(Columna.FieldName) = Dato_de_la_Columna(Columna.Caption, Inmueble)
        Next
        FileClose(Fichero)

        ' Rebinding the same table makes the grid show the new values.
        GridControl_Lista_Inmuebles.DataSource = Tabla

    End Sub

End Class
