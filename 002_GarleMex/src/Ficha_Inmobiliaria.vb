''' <summary>
''' The agency's card, which the tools open: the agency's data (record 1 of
''' Data\DatosInmobiliaria.dat), which the menu and the documents read, and whether the properties
''' take their agency reference by themselves.
''' </summary>
Public Class Ficha_Inmobiliaria

    ''' <summary>
    ''' Load and Guardar both open this path, so the agency data lives under RUTA_LOCAL and is read
    ''' and written from one place.
    ''' </summary>
    Private Function Fichero_Datos() As String
        Return RUTA_LOCAL & "\Data\DatosInmobiliaria.dat"
    End Function

    Private Sub Ficha_Inmobiliaria_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Dim Datos As Estructura_Inmobiliaria_Datos
        Dim Fichero As Integer = FreeFile()

        ' Random mode with record length Len(Datos) makes the file a sequence of fixed-size
        ' records; only record 1 is ever used.
        FileOpen(Fichero, Fichero_Datos(), OpenMode.Random, OpenAccess.ReadWrite, OpenShare.Shared, Len(Datos))
        ' A file shorter than one record leaves every control at its form default instead of
        ' reading past the end.
        If LOF(Fichero) >= Len(Datos) Then
            FileGet(Fichero, Datos, 1)
            TextBox_Nombre.Text = Limpia(Datos.Nombre).Trim
            TextBox_CIF.Text = Limpia(Datos.CIF).Trim
            TextBox_Direccion.Text = Limpia(Datos.Direccion).Trim
            TextBox_Poblacion.Text = Limpia(Datos.Poblacion).Trim
            TextBox_Provincia.Text = Limpia(Datos.Provincia).Trim
            TextBox_CodigoPostal.Text = Limpia(Datos.CodigoPostal).Trim
            TextBox_Telefonos.Text = Limpia(Datos.Telefonos).Trim
            TextBox_Movil.Text = Limpia(Datos.Movil).Trim
            TextBox_Fax.Text = Limpia(Datos.Fax).Trim
            TextBox_Email.Text = Limpia(Datos.Email).Trim
            ' Only the exact text "SI" ticks the box; "NO" or anything else leaves it clear.
            CheckBox_ReferenciaAutomatica.Checked = (Datos.Referencia_Inmobiliaria_Automática = "SI")
        End If
        FileClose(Fichero)
    End Sub

    Private Sub Button_Guardar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Guardar.Click
        Dim Datos As Estructura_Inmobiliaria_Datos
        Dim Fichero As Integer = FreeFile()

        Datos.Nombre = TextBox_Nombre.Text.Trim
        Datos.CIF = TextBox_CIF.Text.Trim
        Datos.Direccion = TextBox_Direccion.Text.Trim
        Datos.Poblacion = TextBox_Poblacion.Text.Trim
        Datos.Provincia = TextBox_Provincia.Text.Trim
        Datos.CodigoPostal = TextBox_CodigoPostal.Text.Trim
        Datos.Telefonos = TextBox_Telefonos.Text.Trim
        Datos.Movil = TextBox_Movil.Text.Trim
        Datos.Fax = TextBox_Fax.Text.Trim
        Datos.Email = TextBox_Email.Text.Trim
        ' Writes the same "SI"/"NO" pair that Load compares against.
        Datos.Referencia_Inmobiliaria_Automática = If(CheckBox_ReferenciaAutomatica.Checked, "SI", "NO")
        Datos.Vacio = ""
        FileOpen(Fichero, Fichero_Datos(), OpenMode.Random, OpenAccess.ReadWrite, OpenShare.Shared, Len(Datos))
        ' Each save overwrites record 1, so the file keeps a single agency record.
        FilePut(Fichero, Datos, 1)
        FileClose(Fichero)

        ' The global flag changes at once, so the rest of the program sees the new setting without
        ' rereading the file.
        Utiliza_REFERENCIA_INMOBILIARIA_Automatica = CheckBox_ReferenciaAutomatica.Checked
        Close()
    End Sub

    Private Sub Button_Salir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Salir.Click
        ' Closes without writing, so any edits are discarded.
        Close()
    End Sub

End Class
