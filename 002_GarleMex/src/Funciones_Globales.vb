' Builds fixed option lists, each as one string with its entries separated by '|'. It also reads
' an amount typed by the user and paints a control and its visible children into a bitmap. The
' list functions take no input and return the same text on every call; Importe and Dibuja_Panel
' work apart from them.
Partial Module Funciones_Globales


    'Pasa a uan cadena de carcateres todos los tipos de inmuebles que hay para luego usarlo.
    Public Function Tipos_de_Inmuebles() As String
        Dim Valores_Inmuebles As String = " Todos"
        Valores_Inmuebles &= "|Apartamento"
        Valores_Inmuebles &= "|Ático"
        Valores_Inmuebles &= "|Casa Adosada"
        Valores_Inmuebles &= "|Casa Individual"
        Valores_Inmuebles &= "|Casa Rural"
        Valores_Inmuebles &= "|Chalet"
        Valores_Inmuebles &= "|Chalet Adosado"
        Valores_Inmuebles &= "|Duplex"
        Valores_Inmuebles &= "|Edificio"
        Valores_Inmuebles &= "|Estudio"
        Valores_Inmuebles &= "|Finca Rústica"
        Valores_Inmuebles &= "|Finca Urbana"
        Valores_Inmuebles &= "|Garaje"
        Valores_Inmuebles &= "|Local"
        Valores_Inmuebles &= "|Mansión"
        Valores_Inmuebles &= "|Nave Industrial"
        Valores_Inmuebles &= "|Otros"
        Valores_Inmuebles &= "|Palacio"
        Valores_Inmuebles &= "|Piso"

        Return Valores_Inmuebles
    End Function

    Public Function Situacion_Inmueble_Venta_o_Alquiler() As String

        Dim Situacion_Inmueble As String = ""

        Situacion_Inmueble = " Todos "
        Situacion_Inmueble &= "|Alquiler"
        Situacion_Inmueble &= "|Venta"
        Situacion_Inmueble &= "|Venta o Alquiler"
        Situacion_Inmueble &= "|Vendido"
        Situacion_Inmueble &= "|Alquilado"
        Situacion_Inmueble &= "|Retirado"
        Situacion_Inmueble &= "|Alquiler Reservado"
        Situacion_Inmueble &= "|Venta Reservado"

        Return Situacion_Inmueble

    End Function

    Public Function Carga_Metros() As String

        Dim Cadena_Metros As String = ""

        Cadena_Metros = "Metros_Totales"
        Cadena_Metros &= "|Metros_Utiles"
        Cadena_Metros &= "|Metros_Costruidos"

        Return Cadena_Metros
    End Function

    Public Function Buscar_Inmueble_Por() As String

        Dim Cadena_Campos As String = ""

        Cadena_Campos = "Año Construcción"
        Cadena_Campos &= "|Calle"
        Cadena_Campos &= "|Codigo Postal Propietario"
        Cadena_Campos &= "|Domicilio Propietario"
        Cadena_Campos &= "|Letra"
        Cadena_Campos &= "|Localidad"
        Cadena_Campos &= "|Número"
        Cadena_Campos &= "|Otras Instalaciones"
        Cadena_Campos &= "|Población Propietario"
        Cadena_Campos &= "|Portal"
        Cadena_Campos &= "|Provincia"
        Cadena_Campos &= "|Provincia Propietario"
        Cadena_Campos &= "|Referencia del Inmueble"
        Cadena_Campos &= "|Referencia del Ordenador"
        Cadena_Campos &= "|Telefono Propietario"
        Cadena_Campos &= "|Zona"
        Cadena_Campos &= "|Nombre y Apellidos Cliente"
        Cadena_Campos &= "|Nombre y Apellidos Propietario"

        Return Cadena_Campos

    End Function

    ' An amount as the user writes it, in the user's regional settings; blank or not a number
    ' counts 0.
    Public Function Importe(ByVal Texto As String) As Decimal
        Dim Valor As Decimal
        ' NumberStyles.Number accepts a sign, group separators and a decimal point, but no
        ' currency symbol. Where the current culture writes "1.234,50", that text gives 1234.50. A
        ' currency sign or a value past Decimal's range makes the parse fail.
        Decimal.TryParse(Trim(Texto), Globalization.NumberStyles.Number, Globalization.CultureInfo.CurrentCulture, Valor)
        Return Valor
    End Function

    ' DrawToBitmap of a panel with the controls on it: Mono's DrawToBitmap draws the control's own
    ' face alone, so each visible control on it is drawn at its place, back to front, with its own.
    Public Sub Dibuja_Panel(ByVal Panel As Control, ByVal Dibujo As Bitmap, ByVal Rect As Rectangle)
        Panel.DrawToBitmap(Dibujo, Rect)
        ' Controls lists the front-most child first, so Reverse paints the rear ones first and
        ' lets the front ones cover them.
        For Each Hijo In Panel.Controls.Cast(Of Control)().Reverse()
            ' Offsets add up through the recursion: a child at Left 10 in a panel drawn at X 5
            ' lands at X 15, and its own child at Left 3 lands at X 18. A hidden child is skipped
            ' together with everything inside it.
            If Hijo.Visible Then Dibuja_Panel(Hijo, Dibujo, New Rectangle(Rect.X + Hijo.Left, Rect.Y + Hijo.Top, Hijo.Width, Hijo.Height))
        Next
    End Sub

End Module
