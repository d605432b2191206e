' Saves and fills the layout of a property advertising sheet shown on this form.
' Save_ModeloPublicitario copies the position, size, visibility and, for labels, the colours and
' text of each control on the sheet into one layout record. It writes that record into a
' random-access file at the record number it is given.
' Load_Carga_Datos_Inmueble_en_Modelo_Publicitario reads one property record from a random-access
' file under Ruta and loads the logo from disk when it exists. It writes the property values into
' the value labels and moves the energy-rating labels down according to the rating letter. The two
' methods share only the form's controls: a save that follows a load stores whatever Top values
' the load left on the rating labels.
Imports DevExpress.XtraEditors
Imports System.IO
Imports System.Drawing.Drawing2D
Imports DevExpress.XtraScheduler

Partial Public Class Pagina_Publicitaria
    Inherits System.Windows.Forms.Form

#Region "   Grabar Modelo Publicitario"

    ''' <summary>
    ''' Captures the current layout of the sheet as record number n1 of the layout file. n1 is a
    ''' 1-based record number. When n1 is zero or negative, the method opens the file and closes it
    ''' again without writing anything.
    ''' </summary>
    Private Sub Save_ModeloPublicitario(ByVal n1 As Integer)

        ' Every field the sheet uses is assigned below before the write. Any field of the
        ' structure that is not assigned keeps its default value in the stored record.
        Dim Modelo01 As Estructura_PaginaPublicitaria_NEW
        ' The path is absolute and fixed, not built from Ruta. FileOpen raises an error if the
        ' folder does not exist, so the folder must be created beforehand.
        Dim mArchivo As String = "C:\LorleTorCloud\ModeloPublicitarios\Modelos_New.dat"
        ' FreeFile hands out a file number that is currently unused, so this method does not clash
        ' with other files open through the VB file functions.
        Dim mNumArchivo As Integer = FreeFile()

        ' Closes the number first in case it is still open, so the FileOpen below starts from a
        ' known state.
        FileClose(mNumArchivo)
        ' Random mode with a record length of Len(Modelo01) makes record n1 begin at byte (n1 - 1)
        ' * Len(Modelo01). If the file is missing, this call creates it. OpenShare.Shared lets
        ' other file numbers open the same file while this one is open.
        FileOpen(mNumArchivo, mArchivo, OpenMode.Random, OpenAccess.ReadWrite, OpenShare.Shared, Len(Modelo01))

        ' Only a positive record number is written. The else path simply falls through to the
        ' FileClose below.
        If n1 > 0 Then

            ' Picture boxes store only their geometry and visibility. Their images are not part of
            ' the layout record.
            Modelo01.Logo_X = Me.Picture_LogoCliente.Left
            Modelo01.Logo_Y = Me.Picture_LogoCliente.Top
            Modelo01.Logo_W = Me.Picture_LogoCliente.Width
            Modelo01.Logo_H = Me.Picture_LogoCliente.Height
            Modelo01.Logo_Visible = Me.Picture_LogoCliente.Visible

            ' Each label stores X/Y/W/H from Left/Top/Width/Height, plus visibility, both colours
            ' and its text, so a stored layout can recreate the label's look as well as its place.
            Modelo01.NombreInmobiliaria_X = Me.Label_NombreInmobiliaria.Left
            Modelo01.NombreInmobiliaria_Y = Me.Label_NombreInmobiliaria.Top
            Modelo01.NombreInmobiliaria_W = Me.Label_NombreInmobiliaria.Width
            Modelo01.NombreInmobiliaria_H = Me.Label_NombreInmobiliaria.Height
            Modelo01.NombreInmobiliaria_Visible = Me.Label_NombreInmobiliaria.Visible
            Modelo01.NombreInmobiliaria_ForeColor = Me.Label_NombreInmobiliaria.ForeColor
            Modelo01.NombreInmobiliaria_BackColor = Me.Label_NombreInmobiliaria.BackColor
            ' This is the only label text stored as it stands, with no Trim or padding, unlike
            ' every other label text in this record.
            Modelo01.NombreInmobiliaria_Text = Me.Label_NombreInmobiliaria.Text

            Modelo01.DireccionInmobiliaria_X = Me.Label_DireccionInmobiliaria.Left
            Modelo01.DireccionInmobiliaria_Y = Me.Label_DireccionInmobiliaria.Top
            Modelo01.DireccionInmobiliaria_W = Me.Label_DireccionInmobiliaria.Width
            Modelo01.DireccionInmobiliaria_H = Me.Label_DireccionInmobiliaria.Height
            Modelo01.DireccionInmobiliaria_Visible = Me.Label_DireccionInmobiliaria.Visible
            Modelo01.DireccionInmobiliaria_ForeColor = Me.Label_DireccionInmobiliaria.ForeColor
            Modelo01.DireccionInmobiliaria_BackColor = Me.Label_DireccionInmobiliaria.BackColor
            ' Trim and then PadRight(100) give the text a steady width of at least 100 characters.
            ' For example, " Calle Mayor 5 " becomes "Calle Mayor 5" followed by 87 spaces. A text
            ' longer than 100 characters is left unchanged by PadRight.
            Modelo01.DireccionInmobiliaria_Text = Me.Label_DireccionInmobiliaria.Text.Trim.PadRight(100, " ")

            Modelo01.TelefonoInmobiliaria_X = Me.Label_TelefonoEmail.Left
            Modelo01.TelefonoInmobiliaria_Y = Me.Label_TelefonoEmail.Top
            Modelo01.TelefonoInmobiliaria_W = Me.Label_TelefonoEmail.Width
            Modelo01.TelefonoInmobiliaria_H = Me.Label_TelefonoEmail.Height
            Modelo01.TelefonoInmobiliaria_Visible = Me.Label_TelefonoEmail.Visible
            Modelo01.TelefonoInmobiliaria_ForeColor = Me.Label_TelefonoEmail.ForeColor
            Modelo01.TelefonoInmobiliaria_BackColor = Me.Label_TelefonoEmail.BackColor
            Modelo01.TelefonoInmobiliaria_Text = Me.Label_TelefonoEmail.Text.Trim.PadRight(100, " ")

            Modelo01.CodigoPostalInmobiliaria_X = Me.Label_CodigoPoblacion.Left
            Modelo01.CodigoPostalInmobiliaria_Y = Me.Label_CodigoPoblacion.Top
            Modelo01.CodigoPostalInmobiliaria_W = Me.Label_CodigoPoblacion.Width
            Modelo01.CodigoPostalInmobiliaria_H = Me.Label_CodigoPoblacion.Height
            Modelo01.CodigoPostalInmobiliaria_Visible = Me.Label_CodigoPoblacion.Visible
            Modelo01.CodigoPostalInmobiliaria_ForeColor = Me.Label_CodigoPoblacion.ForeColor
            Modelo01.CodigoPostalInmobiliaria_BackColor = Me.Label_CodigoPoblacion.BackColor
            Modelo01.CodigoPostalInmobiliaria_Text = Me.Label_CodigoPoblacion.Text.Trim.PadRight(100, " ")

            ' The sale/rent box is a picture box, so only its geometry and visibility are kept.
            Modelo01.CuadroVentaAlquiler_X = Me.Picture_VentaAlquiler.Left
            Modelo01.CuadroVentaAlquiler_Y = Me.Picture_VentaAlquiler.Top
            Modelo01.CuadroVentaAlquiler_W = Me.Picture_VentaAlquiler.Width
            Modelo01.CuadroVentaAlquiler_H = Me.Picture_VentaAlquiler.Height
            Modelo01.CuadroVentaAlquiler_Visible = Me.Picture_VentaAlquiler.Visible

            ' This label holds the combined type and price text that the load method builds. Its
            ' text is saved along with the layout.
            Modelo01.TipoeImporte_X = Me.Label_TipoInmuebleImporte.Left
            Modelo01.TipoeImporte_Y = Me.Label_TipoInmuebleImporte.Top
            Modelo01.TipoeImporte_W = Me.Label_TipoInmuebleImporte.Width
            Modelo01.TipoeImporte_H = Me.Label_TipoInmuebleImporte.Height
            Modelo01.TipoeImporte_Visible = Me.Label_TipoInmuebleImporte.Visible
            Modelo01.TipoeImporte_ForeColor = Me.Label_TipoInmuebleImporte.ForeColor
            Modelo01.TipoeImporte_BackColor = Me.Label_TipoInmuebleImporte.BackColor
            Modelo01.TipoeImporte_Text = Me.Label_TipoInmuebleImporte.Text.Trim.PadRight(100, " ")

            Modelo01.ReferenciaInmobiliaria_X = Me.Label_ReferenciaInmobiliaria.Left
            Modelo01.ReferenciaInmobiliaria_Y = Me.Label_ReferenciaInmobiliaria.Top
            Modelo01.ReferenciaInmobiliaria_W = Me.Label_ReferenciaInmobiliaria.Width
            Modelo01.ReferenciaInmobiliaria_H = Me.Label_ReferenciaInmobiliaria.Height
            Modelo01.ReferenciaInmobiliaria_Visible = Me.Label_ReferenciaInmobiliaria.Visible
            Modelo01.ReferenciaInmobiliaria_ForeColor = Me.Label_ReferenciaInmobiliaria.ForeColor
            Modelo01.ReferenciaInmobiliaria_BackColor = Me.Label_ReferenciaInmobiliaria.BackColor
            Modelo01.ReferenciaInmobiliaria_Text = Me.Label_ReferenciaInmobiliaria.Text.Trim.PadRight(100, " ")

            Modelo01.Zona_X = Me.Label_Zona.Left
            Modelo01.Zona_Y = Me.Label_Zona.Top
            Modelo01.Zona_W = Me.Label_Zona.Width
            Modelo01.Zona_H = Me.Label_Zona.Height
            Modelo01.Zona_Visible = Me.Label_Zona.Visible
            Modelo01.Zona_ForeColor = Me.Label_Zona.ForeColor
            Modelo01.Zona_BackColor = Me.Label_Zona.BackColor
            Modelo01.Zona_Text = Me.Label_Zona.Text.Trim.PadRight(100, " ")

            Modelo01.ZonaValue_X = Me.Label_Zona_Value.Left
            Modelo01.ZonaValue_Y = Me.Label_Zona_Value.Top
            Modelo01.ZonaValue_W = Me.Label_Zona_Value.Width
            Modelo01.ZonaValue_H = Me.Label_Zona_Value.Height
            Modelo01.ZonaValue_Visible = Me.Label_Zona_Value.Visible
            Modelo01.ZonaValue_ForeColor = Me.Label_Zona_Value.ForeColor
            Modelo01.ZonaValue_BackColor = Me.Label_Zona_Value.BackColor
            Modelo01.ZonaValue_Text = Me.Label_Zona_Value.Text.Trim.PadRight(100, " ")

            Modelo01.Metros_X = Me.Label_MetrosConstruidos.Left
            Modelo01.Metros_Y = Me.Label_MetrosConstruidos.Top
            Modelo01.Metros_W = Me.Label_MetrosConstruidos.Width
            Modelo01.Metros_H = Me.Label_MetrosConstruidos.Height
            Modelo01.Metros_Visible = Me.Label_MetrosConstruidos.Visible
            Modelo01.Metros_ForeColor = Me.Label_MetrosConstruidos.ForeColor
            Modelo01.Metros_BackColor = Me.Label_MetrosConstruidos.BackColor
            Modelo01.Metros_Text = Me.Label_MetrosConstruidos.Text.Trim.PadRight(100, " ")

            Modelo01.MetrosValue_X = Me.Label_MetrosConstruidos_Value.Left
            Modelo01.MetrosValue_Y = Me.Label_MetrosConstruidos_Value.Top
            Modelo01.MetrosValue_W = Me.Label_MetrosConstruidos_Value.Width
            Modelo01.MetrosValue_H = Me.Label_MetrosConstruidos_Value.Height
            Modelo01.MetrosValue_Visible = Me.Label_MetrosConstruidos_Value.Visible
            Modelo01.MetrosValue_ForeColor = Me.Label_MetrosConstruidos_Value.ForeColor
            Modelo01.MetrosValue_BackColor = Me.Label_MetrosConstruidos_Value.BackColor
            Modelo01.MetrosValue_Text = Me.Label_MetrosConstruidos_Value.Text.Trim.PadRight(100, " ")

            Modelo01.Habitaciones_X = Me.Label_Habitaciones.Left
            Modelo01.Habitaciones_Y = Me.Label_Habitaciones.Top
            Modelo01.Habitaciones_W = Me.Label_Habitaciones.Width
            Modelo01.Habitaciones_H = Me.Label_Habitaciones.Height
            Modelo01.Habitaciones_Visible = Me.Label_Habitaciones.Visible
            Modelo01.Habitaciones_ForeColor = Me.Label_Habitaciones.ForeColor
            Modelo01.Habitaciones_BackColor = Me.Label_Habitaciones.BackColor
            Modelo01.Habitaciones_Text = Me.Label_Habitaciones.Text.Trim.PadRight(100, " ")

            Modelo01.HabitacionesValue_X = Me.Label_Habitaciones_Value.Left
            Modelo01.HabitacionesValue_Y = Me.Label_Habitaciones_Value.Top
            Modelo01.HabitacionesValue_W = Me.Label_Habitaciones_Value.Width
            Modelo01.HabitacionesValue_H = Me.Label_Habitaciones_Value.Height
            Modelo01.HabitacionesValue_Visible = Me.Label_Habitaciones_Value.Visible
            Modelo01.HabitacionesValue_ForeColor = Me.Label_Habitaciones_Value.ForeColor
            Modelo01.HabitacionesValue_BackColor = Me.Label_Habitaciones_Value.BackColor
            Modelo01.HabitacionesValue_Text = Me.Label_Habitaciones_Value.Text.Trim.PadRight(100, " ")

            Modelo01.CuartosBaño_X = Me.Label_CuartosdeBaño.Left
            Modelo01.CuartosBaño_Y = Me.Label_CuartosdeBaño.Top
            Modelo01.CuartosBaño_W = Me.Label_CuartosdeBaño.Width
            Modelo01.CuartosBaño_H = Me.Label_CuartosdeBaño.Height
            Modelo01.CuartosBaño_Visible = Me.Label_CuartosdeBaño.Visible
            Modelo01.CuartosBaño_ForeColor = Me.Label_CuartosdeBaño.ForeColor
            Modelo01.CuartosBaño_BackColor = Me.Label_CuartosdeBaño.BackColor
            Modelo01.CuartosBaño_Text = Me.Label_CuartosdeBaño.Text.Trim.PadRight(100, " ")

            Modelo01.CuartosBañoValue_X = Me.Label_CuartosdeBaño_Value.Left
            Modelo01.CuartosBañoValue_Y = Me.Label_CuartosdeBaño_Value.Top
            Modelo01.CuartosBañoValue_W = Me.Label_CuartosdeBaño_Value.Width
            Modelo01.CuartosBañoValue_H = Me.Label_CuartosdeBaño_Value.Height
            Modelo01.CuartosBañoValue_Visible = Me.Label_CuartosdeBaño_Value.Visible
            Modelo01.CuartosBañoValue_ForeColor = Me.Label_CuartosdeBaño_Value.ForeColor
            Modelo01.CuartosBañoValue_BackColor = Me.Label_CuartosdeBaño_Value.BackColor
            Modelo01.CuartosBañoValue_Text = Me.Label_CuartosdeBaño_Value.Text.Trim.PadRight(100, " ")

            Modelo01.CuartosAseo_X = Me.Label_CuartosdeAseo.Left
            Modelo01.CuartosAseo_Y = Me.Label_CuartosdeAseo.Top
            Modelo01.CuartosAseo_W = Me.Label_CuartosdeAseo.Width
            Modelo01.CuartosAseo_H = Me.Label_CuartosdeAseo.Height
            Modelo01.CuartosAseo_Visible = Me.Label_CuartosdeAseo.Visible
            Modelo01.CuartosAseo_ForeColor = Me.Label_CuartosdeAseo.ForeColor
            Modelo01.CuartosAseo_BackColor = Me.Label_CuartosdeAseo.BackColor
            Modelo01.CuartosAseo_Text = Me.Label_CuartosdeAseo.Text.Trim.PadRight(100, " ")

            Modelo01.CuartosAseoValue_X = Me.Label_CuartosdeAseo_Value.Left
            Modelo01.CuartosAseoValue_Y = Me.Label_CuartosdeAseo_Value.Top
            Modelo01.CuartosAseoValue_W = Me.Label_CuartosdeAseo_Value.Width
            Modelo01.CuartosAseoValue_H = Me.Label_CuartosdeAseo_Value.Height
            Modelo01.CuartosAseoValue_Visible = Me.Label_CuartosdeAseo_Value.Visible
            Modelo01.CuartosAseoValue_ForeColor = Me.Label_CuartosdeAseo_Value.ForeColor
            Modelo01.CuartosAseoValue_BackColor = Me.Label_CuartosdeAseo_Value.BackColor
            Modelo01.CuartosAseoValue_Text = Me.Label_CuartosdeAseo_Value.Text.Trim.PadRight(100, " ")

            ' The energy-scale image keeps only its geometry. The three labels that follow it are
            ' the ones the load method shifts by rating letter.
            Modelo01.PictureScalaEnergetica_X = Me.PictureBox_EscalaEnergetica.Left
            Modelo01.PictureScalaEnergetica_Y = Me.PictureBox_EscalaEnergetica.Top
            Modelo01.PictureScalaEnergetica_W = Me.PictureBox_EscalaEnergetica.Width
            Modelo01.PictureScalaEnergetica_H = Me.PictureBox_EscalaEnergetica.Height
            Modelo01.PictureScalaEnergetica_Visible = Me.PictureBox_EscalaEnergetica.Visible

            ' Calificacion_Y records the label's current Top. After a load, that Top already
            ' includes the rating shift of 0 to 132 pixels.
            Modelo01.Calificacion_X = Me.Label_Calificacion.Left
            Modelo01.Calificacion_Y = Me.Label_Calificacion.Top
            Modelo01.Calificacion_W = Me.Label_Calificacion.Width
            Modelo01.Calificacion_H = Me.Label_Calificacion.Height
            Modelo01.Calificacion_Visible = Me.Label_Calificacion.Visible
            Modelo01.Calificacion_ForeColor = Me.Label_Calificacion.ForeColor
            Modelo01.Calificacion_BackColor = Me.Label_Calificacion.BackColor
            Modelo01.Calificacion_Text = Me.Label_Calificacion.Text.Trim.PadRight(100, " ")

            Modelo01.Emisiones_X = Me.Label_Emisiones.Left
            Modelo01.Emisiones_Y = Me.Label_Emisiones.Top
            Modelo01.Emisiones_W = Me.Label_Emisiones.Width
            Modelo01.Emisiones_H = Me.Label_Emisiones.Height
            Modelo01.Emisiones_Visible = Me.Label_Emisiones.Visible
            Modelo01.Emisiones_ForeColor = Me.Label_Emisiones.ForeColor
            Modelo01.Emisiones_BackColor = Me.Label_Emisiones.BackColor
            Modelo01.Emisiones_Text = Me.Label_Emisiones.Text.Trim.PadRight(100, " ")

            Modelo01.Consumo_X = Me.Labe_Consumo.Left
            Modelo01.Consumo_Y = Me.Labe_Consumo.Top
            Modelo01.Consumo_W = Me.Labe_Consumo.Width
            Modelo01.Consumo_H = Me.Labe_Consumo.Height
            Modelo01.Consumo_Visible = Me.Labe_Consumo.Visible
            Modelo01.Consumo_ForeColor = Me.Labe_Consumo.ForeColor
            Modelo01.Consumo_BackColor = Me.Labe_Consumo.BackColor
            Modelo01.Consumo_Text = Me.Labe_Consumo.Text.Trim.PadRight(100, " ")

            Modelo01.Publicidad_Titulo_Folleto_X = Me.LabelControl_TituloExplicacion.Left
            Modelo01.Publicidad_Titulo_Folleto_Y = Me.LabelControl_TituloExplicacion.Top
            Modelo01.Publicidad_Titulo_Folleto_W = Me.LabelControl_TituloExplicacion.Width
            Modelo01.Publicidad_Titulo_Folleto_H = Me.LabelControl_TituloExplicacion.Height
            Modelo01.Publicidad_Titulo_Folleto_Visible = Me.LabelControl_TituloExplicacion.Visible
            Modelo01.Publicidad_Titulo_Folleto_ForeColor = Me.LabelControl_TituloExplicacion.ForeColor
            Modelo01.Publicidad_Titulo_Folleto_BackColor = Me.LabelControl_TituloExplicacion.BackColor
            Modelo01.Publicidad_Titulo_Folleto_Text = Me.LabelControl_TituloExplicacion.Text.Trim.PadRight(100, " ")

            Modelo01.Publicidad_Esplicacion_Folleto_X = Me.LabelControl_ExplicacionGeneral.Left
            Modelo01.Publicidad_Esplicacion_Folleto_Y = Me.LabelControl_ExplicacionGeneral.Top
            Modelo01.Publicidad_Esplicacion_Folleto_W = Me.LabelControl_ExplicacionGeneral.Width
            Modelo01.Publicidad_Esplicacion_Folleto_H = Me.LabelControl_ExplicacionGeneral.Height
            Modelo01.Publicidad_Esplicacion_Folleto_Visible = Me.LabelControl_ExplicacionGeneral.Visible
            Modelo01.Publicidad_Esplicacion_Folleto_ForeColor = Me.LabelControl_ExplicacionGeneral.ForeColor
            Modelo01.Publicidad_Esplicacion_Folleto_BackColor = Me.LabelControl_ExplicacionGeneral.BackColor
            ' The explanation text is padded to 500 characters instead of 100, because it is the
            ' long descriptive body of the sheet.
            Modelo01.Publicidad_Esplicacion_Folleto_Text = Me.LabelControl_ExplicacionGeneral.Text.Trim.PadRight(500, " ")

            ' The six photo boxes follow the same pattern as the other picture boxes: geometry and
            ' visibility only.
            Modelo01.Foto01_X = Me.Picture_Foto01.Left
            Modelo01.Foto01_Y = Me.Picture_Foto01.Top
            Modelo01.Foto01_W = Me.Picture_Foto01.Width
            Modelo01.Foto01_H = Me.Picture_Foto01.Height
            Modelo01.Foto01_Visible = Me.Picture_Foto01.Visible

            Modelo01.Foto02_X = Me.Picture_Foto02.Left
            Modelo01.Foto02_Y = Me.Picture_Foto02.Top
            Modelo01.Foto02_W = Me.Picture_Foto02.Width
            Modelo01.Foto02_H = Me.Picture_Foto02.Height
            Modelo01.Foto02_Visible = Me.Picture_Foto02.Visible

            Modelo01.Foto03_X = Me.Picture_Foto03.Left
            Modelo01.Foto03_Y = Me.Picture_Foto03.Top
            Modelo01.Foto03_W = Me.Picture_Foto03.Width
            Modelo01.Foto03_H = Me.Picture_Foto03.Height
            Modelo01.Foto03_Visible = Me.Picture_Foto03.Visible

            Modelo01.Foto04_X = Me.Picture_Foto04.Left
            Modelo01.Foto04_Y = Me.Picture_Foto04.Top
            Modelo01.Foto04_W = Me.Picture_Foto04.Width
            Modelo01.Foto04_H = Me.Picture_Foto04.Height
            Modelo01.Foto04_Visible = Me.Picture_Foto04.Visible

            Modelo01.Foto05_X = Me.Picture_Foto05.Left
            Modelo01.Foto05_Y = Me.Picture_Foto05.Top
            Modelo01.Foto05_W = Me.Picture_Foto05.Width
            Modelo01.Foto05_H = Me.Picture_Foto05.Height
            Modelo01.Foto05_Visible = Me.Picture_Foto05.Visible

            Modelo01.Foto06_X = Me.Picture_Foto06.Left
            Modelo01.Foto06_Y = Me.Picture_Foto06.Top
            Modelo01.Foto06_W = Me.Picture_Foto06.Width
            Modelo01.Foto06_H = Me.Picture_Foto06.Height
            Modelo01.Foto06_Visible = Me.Picture_Foto06.Visible

            ' The filler field is set to 200 spaces, so no part of the stored record is left
            ' holding a default value.
            Modelo01.Vacio = " ".PadRight(200, " ")

            ' FilePut writes the whole structure at record n1 and replaces any record already
            ' there. A number past the current end makes the file longer.
            FilePut(mNumArchivo, Modelo01, n1)

        End If

        ' Reached on both paths, so the file number is released whether or not a record was
        ' written.
        FileClose(mNumArchivo)

    End Sub


#End Region

#Region "   CARGA DATOS DEL INMUEBLE EN LAS CONTAPSULAS DEL FOLLETO"

    ''' <summary>
    ''' Fills the sheet's value labels from property record NumInm01, which is 1-based. On an
    ''' out-of-range number, the method returns before touching any control. Otherwise it loads the
    ''' logo, sets the texts and shifts the rating labels.
    ''' </summary>
    Private Sub Load_Carga_Datos_Inmueble_en_Modelo_Publicitario(ByVal n1 As Integer, ByVal NumInm01 As Integer)

        ' The record length comes from Len(Inmueble01), so record positions depend on the fixed
        ' layout of this structure.
        Dim Inmueble01 As Estructura_Inmueble01
        ' Ruta is joined directly to "Data\...", so it has to end with a path separator for the
        ' resulting path to be valid.
        Dim Fichero01 As String = Ruta + "Data\Inmuebles01.dat"
        Dim Fichero02 As Integer = FreeFile()
        Dim fichero03 As FileStream

        ' Closes the number first in case it is still open, so the FileOpen below starts from a
        ' known state.
        FileClose(Fichero02)
        ' The file is opened read/write and shared, but this method only reads from it.
        FileOpen(Fichero02, Fichero01, OpenMode.Random, OpenAccess.ReadWrite, OpenShare.Shared, Len(Inmueble01))

        ' The record count is LOF divided by the record length. For example, a 3500-byte file with
        ' 1000-byte records gives 3.5: records 1 to 3 are accepted and record 4 is rejected, so a
        ' partial trailing record is never read. VB's And evaluates both comparisons.
        If ((NumInm01 > 0) And (NumInm01 <= LOF(Fichero02) / Len(Inmueble01))) Then
            ' FileGet reads the whole record into Inmueble01. The file is closed right after,
            ' because only that one record is needed.
            FileGet(Fichero02, Inmueble01, NumInm01)
            FileClose(Fichero02)
        Else
            ' For a zero, negative or too-large number, the file is closed and the method ends.
            ' The logo, the texts and the label positions all stay as they were.
            FileClose(Fichero02)
            Exit Sub
        End If

        '   Cargar Logotipo
        If File.Exists("C:\LorleTorCloud\LOGOTIPO.JPG") Then
            ' The logo path is absolute and fixed. If the file is missing, the current logo image
            ' is kept.
            fichero03 = New System.IO.FileStream("C:\LorleTorCloud\LOGOTIPO.JPG", System.IO.FileMode.Open, System.IO.FileAccess.Read)
            ' Image.FromStream needs its stream to stay open for as long as the image is used.
            ' Copying the image into a new Bitmap removes that dependency, so the stream can be
            ' closed and the source image disposed.
            Using Imagen_Leida As Image = Image.FromStream(fichero03)
                Me.Picture_LogoCliente.Image = New Bitmap(Imagen_Leida)
            End Using
            ' Closing the stream releases the file on disk. This is safe only because the control
            ' holds the Bitmap copy rather than the streamed image.
            fichero03.Close()
        End If


        ' The type and the price are joined into one label: the sale price, or the rent for a
        ' property to rent. For example, "Piso" and "150000" become "Piso :  150000 €.".
        Me.Label_TipoInmuebleImporte.Text = Inmueble01.Tipo_Inmueble.Trim + " :  " + If(Strings.Left(Venta_o_Alquiler, 6) = "Alquil", Inmueble01.Alquiler_Importe_General, Inmueble01.Ventas_Precio_Venta).Trim + " €."
        ' Only the reference value comes from the record. The caption before it is fixed text.
        Me.Label_ReferenciaInmobiliaria.Text = "Referencia Inmobiliaria :  " + Inmueble01.REFERENCIA_INMOBILIARIA.Trim
        Me.Label_Zona_Value.Text = Inmueble01.SituacionInmueble_Zona.Trim
        Me.Label_MetrosConstruidos_Value.Text = Inmueble01.Caracteristicas_Metros_Costruidos.Trim
        ' Unlike the surrounding assignments, this value is set as stored, with no Trim.
        Me.Label_Habitaciones_Value.Text = Inmueble01.Caracteristicas_Numero_Dormitorios
        ' This is also set without Trim, so any trailing spaces in the stored value reach the
        ' label.
        Me.Label_CuartosdeBaño_Value.Text = Inmueble01.Caracteristicas_Numero_Baños
        Me.Label_CuartosdeAseo_Value.Text = Inmueble01.Caracteristicas_Numero_Aseos.Trim
        ' The title and the explanation come from the brochure fields of the property record.
        ' Their label layouts are saved by Save_ModeloPublicitario with 100 and 500 character
        ' widths.
        Me.LabelControl_TituloExplicacion.Text = Inmueble01.FOLLETO_Titulo_Explicacion_General.Trim
        Me.LabelControl_ExplicacionGeneral.Text = Inmueble01.FOLLETO_Explicacion_General.Trim

        ' Vertical step in pixels between rows of the energy scale. Each letter after A moves the
        ' rating labels down by one more step.
        Dim mValorDispLetras As Integer = 22

        ' The rating letter chooses how far to move the three labels. For example, "C" adds 22 * 2
        ' = 44 pixels to each Top, and "G" adds 132. A value that matches none of the seven cases
        ' leaves the labels where they are.
        Select Case Inmueble01.Caracteristicas_Calificacion_Energetica
            Case "A"
                ' Moves are relative to the current Top, not to a fixed base. Loading a second
                ' property on the same form adds its shift to the one already applied.
                Me.Label_Calificacion.Top = Me.Label_Calificacion.Top + (mValorDispLetras * 0)
                Me.Label_Emisiones.Top = Me.Label_Emisiones.Top + (mValorDispLetras * 0)
                Me.Labe_Consumo.Top = Me.Labe_Consumo.Top + (mValorDispLetras * 0)
            Case "B"
                ' All three labels move by the same amount, so they stay aligned in one row beside
                ' the chosen letter.
                Me.Label_Calificacion.Top = Me.Label_Calificacion.Top + (mValorDispLetras * 1)
                Me.Label_Emisiones.Top = Me.Label_Emisiones.Top + (mValorDispLetras * 1)
                Me.Labe_Consumo.Top = Me.Labe_Consumo.Top + (mValorDispLetras * 1)
            Case "C"
                Me.Label_Calificacion.Top = Me.Label_Calificacion.Top + (mValorDispLetras * 2)
                Me.Label_Emisiones.Top = Me.Label_Emisiones.Top + (mValorDispLetras * 2)
                Me.Labe_Consumo.Top = Me.Labe_Consumo.Top + (mValorDispLetras * 2)
            Case "D"
                Me.Label_Calificacion.Top = Me.Label_Calificacion.Top + (mValorDispLetras * 3)
                Me.Label_Emisiones.Top = Me.Label_Emisiones.Top + (mValorDispLetras * 3)
                Me.Labe_Consumo.Top = Me.Labe_Consumo.Top + (mValorDispLetras * 3)
            Case "E"
                Me.Label_Calificacion.Top = Me.Label_Calificacion.Top + (mValorDispLetras * 4)
                Me.Label_Emisiones.Top = Me.Label_Emisiones.Top + (mValorDispLetras * 4)
                Me.Labe_Consumo.Top = Me.Labe_Consumo.Top + (mValorDispLetras * 4)
            Case "F"
                Me.Label_Calificacion.Top = Me.Label_Calificacion.Top + (mValorDispLetras * 5)
                Me.Label_Emisiones.Top = Me.Label_Emisiones.Top + (mValorDispLetras * 5)
                Me.Labe_Consumo.Top = Me.Labe_Consumo.Top + (mValorDispLetras * 5)
            Case "G"
                Me.Label_Calificacion.Top = Me.Label_Calificacion.Top + (mValorDispLetras * 6)
                Me.Label_Emisiones.Top = Me.Label_Emisiones.Top + (mValorDispLetras * 6)
                Me.Labe_Consumo.Top = Me.Labe_Consumo.Top + (mValorDispLetras * 6)
        End Select

        ' The emission and consumption texts are set after positioning. The shift changes only
        ' Top, so the order does not affect the result.
        Me.Label_Emisiones.Text = Inmueble01.Caracteristicas_EmisionesCO2.Trim
        ' The consumption label's text is the trimmed energy-consumption value from the record,
        ' shown on the row already chosen by the rating letter.
        Me.Labe_Consumo.Text = Inmueble01.Caracteristicas_ConsumoEnergia.Trim

    End Sub

#End Region


End Class
