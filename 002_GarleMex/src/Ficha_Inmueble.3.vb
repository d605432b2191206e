' Handles closing and loading of the property card form. Load hides every detail panel except
' photos, fills the visit-time list, fills the card from the selected reference or from an owner,
' shows a logo if the file exists, and previews the next record number from the random-access
' property file. The shared GUARDAR flag connects the two handlers: Load clears it at the end, and
' FormClosing offers to save while it is set. NoModifica stays True for the whole of Load. Closing
' clears the shared opening values only when the close actually goes ahead.
Imports System
Imports System.IO

Partial Public Class Ficha_Inmueble
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' If GUARDAR is set, the user is asked whether to save. Yes saves and cancels the close, so
    ''' the form stays open. No lets it close without saving.
    ''' </summary>
    Private Sub Ficha_Inmueble_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        '=====================================
        ' DESEA GUARDAR LOS DATOS DE LA FICHA
        If GUARDAR = True Then

            Dim RESPUESTA

            RESPUESTA = MsgBox("La ficha del Inmueble se ha modificado ¿Desea Guardar el Inmueble?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Ficha del Inmueble Modificada")

            If RESPUESTA = vbYes Then

                ' The flag is cleared before saving, so a later close attempt does not ask again
                ' unless something sets it again.
                GUARDAR = False

                Guardar_Inmueble()

                e.Cancel = True

            End If

        End If

        ' A card kept open after saving keeps its property.
        If e.Cancel Then Exit Sub

        ' These run only when the close proceeds. The next Load then sees
        ' Numero_de_Inmueble_al_Abrir = 0 and an empty Inmueble_de_un_Propietario.
        Numero_de_Inmueble_al_Abrir = 0
        Numero_de_REFERENCIA_al_Abrir = ""
        Inmueble_de_un_Propietario = ""
        CADENA_Propietarios_REFERENCIAS = ""
        CADENA_Clientes_VENTAS_REFERENCIAS = ""
        CADENA_Clientes_ALQUILER_REFERENCIAS = ""
        CADENA_Clientes_INTERESADOS_REFERENCIAS = ""
    End Sub

    Private Sub Ficha_Inmueble_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        NoModifica = True

        Me.BackColor = Color.FromArgb(240, 240, 240)

        With Me

            .Panel_Alquiler.Visible = False
            .Panel_Caracteristicas.Visible = False
            .Panel_Documentos.Visible = False
            .Panel_Fotos.Visible = False
            .Panel_Instalaciones.Visible = False
            .Panel_Propietarios.Visible = False
            .Panel_Situacion.Visible = False
            .Panel_Ventas.Visible = False

        End With

        ' Photos is the only panel shown. It is placed at X 190 and 231 pixels below Panel1's top.
        Panel_Fotos.Visible = True

        Dim POSICION_ As Point

        POSICION_.X = 190
        POSICION_.Y = 231 + Panel1.Top
        Panel_Fotos.Location = POSICION_

        Call cargarCombos()

        ComboBox_Visita_Hora.Properties.Items.Clear()

        ' Hours 7 to 21 in 5-minute steps give 15 × 12 = 180 entries, from "07:00" to "21:55".
        For HORA = 7 To 21
            For MINUTOS = 0 To 55 Step 5
                ComboBox_Visita_Hora.Properties.Items.Add(HORA.ToString.Trim.PadLeft(2, "0") & ":" & MINUTOS.ToString.Trim.PadLeft(2, "0"))
            Next
        Next

        ' A selected reference takes priority. The owner-based start is used only when no
        ' reference is selected.
        If referencia_seleccionada <> "" Then

            cargaInmuebleEdiatar(referencia_seleccionada)

        Else
            If Inmueble_de_un_Propietario <> "" Then

                Call Carga_Propietario_Inicial()

            End If
        End If

        Timer_ListaFotos.Enabled = True


        With Me
            .TextBox_ComisionAlquiler.TextAlign = HorizontalAlignment.Right
            .TextBox_ComisionVenta.TextAlign = HorizontalAlignment.Right
            .TextBox_PorcentComisionAlquiler.TextAlign = HorizontalAlignment.Right
            .TextBox_PorcenComisionVenta.TextAlign = HorizontalAlignment.Right
            .TextBox_Alquiler_Comunidad.TextAlign = HorizontalAlignment.Right
            .TextBox_Alquiler_ImporteNeto.TextAlign = HorizontalAlignment.Right
            .TextBox_Alquiler_InterComunidad.TextAlign = HorizontalAlignment.Right
            .TextBox_Alquiler_TotalRecibo.TextAlign = HorizontalAlignment.Right
            .TextBox_ReservaAlquiler.TextAlign = HorizontalAlignment.Right
            .TextBox_Venta_AlContrato.TextAlign = HorizontalAlignment.Right
            .TextBox_Venta_Efectos.TextAlign = HorizontalAlignment.Right
            .TextBox_Venta_EfectosImporte.TextAlign = HorizontalAlignment.Right
            .TextBox_Venta_Hipoteca.TextAlign = HorizontalAlignment.Right
            .TextBox_Venta_IVA.TextAlign = HorizontalAlignment.Right
            .TextBox_Venta_Reserva.TextAlign = HorizontalAlignment.Right
            .TextBox_Venta_SumaImportes.TextAlign = HorizontalAlignment.Right
            .TextBox_Venta_ImporteAlContrato.TextAlign = HorizontalAlignment.Right
            .TextBox_Venta_SumaImportesMasIVA.TextAlign = HorizontalAlignment.Right

        End With

        Dim Archivo_Logotipo As String

        If File.Exists("C:\LorleTorCloud\LOGOTIPO.JPG") = True Then

            Archivo_Logotipo = "C:\LorleTorCloud\LOGOTIPO.JPG"

            ' The image is copied into a new Bitmap that keeps its own pixels, so the stream can
            ' be closed afterwards.
            Dim fs As System.IO.FileStream = New FileStream(Archivo_Logotipo, IO.FileMode.Open, IO.FileAccess.Read)

            Using Imagen_Leida As Image = Image.FromStream(fs)
                Picture_LogoCliente.Image = New Bitmap(Imagen_Leida)
            End Using

            fs.Close()

        End If

        '==============================================================================================================================
        ' MOSTRARÁ LA REFERENCIA AUTOMNATICA DEL INMUEBLE
        ' SI TODAVIA NO ESTA GUARDADO
        If Numero_de_Inmueble_al_Abrir = 0 Then

            Dim Archivo As String

            Archivo = Ruta & "Data\Inmuebles01.dat"

            Dim Buffer As New Estructura_Inmueble01

            Dim NumeroArchivo As Integer

            ' FreeFile returns an unused file number, which is closed first in case it is already
            ' open.
            NumeroArchivo = FreeFile()

            FileClose(NumeroArchivo)

            FileOpen(NumeroArchivo, Archivo, OpenMode.Random, OpenAccess.ReadWrite, OpenShare.Shared, Len(Buffer))

            Dim CUANTOS_ARCHIVO As Integer

            ' The file length divided by the record length gives the number of stored records.
            ' Adding one gives the number the next record would take.
            CUANTOS_ARCHIVO = LOF(NumeroArchivo) / Len(Buffer) + 1

            ' The next record number, padded to eight digits: with 41 records it shows
            ' "Provisional : 00000042".
            TextBox_ReferenciaAutomatica.Text = "Provisional : " & CUANTOS_ARCHIVO.ToString.Trim.PadLeft(8, "0")

            FileClose(NumeroArchivo)

        End If

        ' The checkbox mirrors the shared automatic-reference setting.
        If Utiliza_REFERENCIA_INMOBILIARIA_Automatica = True Then

            CheckEdit1.Checked = True

        Else
            CheckEdit1.Checked = False
        End If

        NoModifica = False

        ' GUARDAR is cleared last, so the card opens as unmodified whatever the filling steps
        ' above set.
        GUARDAR = False

    End Sub

End Class
