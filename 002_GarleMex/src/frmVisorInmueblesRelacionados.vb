' Lists the properties tied to one client. On load it reads every record of Inmuebles01.dat and
' keeps in lista_inmuebles_en_Memoria those whose situation is "Vendido" (modo 1) or "Alquilado"
' (modo 2). It then shows those whose buyer or tenant references include referenciaCliente. modo,
' referenciaCliente and nombreCliente must be set before the form loads, because Load reads them.
' Clicking a row stores its reference, which Button_Ver_Seleccionado passes to a new
' Ficha_Inmueble.
Imports System.IO
Imports System.Collections.Generic

Public Class frmVisorInmueblesRelacionados

    'Declaracion de Variables Publicas
    Public referenciaCliente, nombreCliente As String
    Private lista_inmuebles_en_Memoria As Queue
    Private referenciaSeleccionada As String

    'Modo '1' VENDIDOS, '2' ALQUILADOS
    Public modo As Integer

    Private Sub frmVisorInmueblesRelacionados_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        'Si existe el fichero con el logotipo se carga en Pictubre_box.
        If File.Exists("C:\LorleTorCloud\LOGOTIPO.JPG") Then
            Dim fs As New FileStream("C:\LorleTorCloud\LOGOTIPO.JPG", FileMode.Open, FileAccess.Read)
            Using Imagen_Leida As Image = Image.FromStream(fs)
                ' Image.FromStream needs its stream for the image's whole life, so a copy is kept,
                ' and the original can be disposed and the stream closed.
                Me.Picture_logoCliente.Image = New Bitmap(Imagen_Leida)
            End Using
            fs.Close()
        End If

        ' If the data file can't be read, the error has already been shown, and the form closes
        ' without listing anything.
        If cargaInmueblesEnMemoria() Then
            cargaInmueblesRelacionados()
            Me.Label_Nombre_Cliente.Text = nombreCliente
        Else
            Me.Close()
        End If

    End Sub

    Private Sub cargaInmueblesRelacionados()

        Dim Inmueble As New Estructura_Inmueble01
        Dim cadenaReferencias As String
        Dim contador As Integer
        Dim i As Double

        Me.ListView_Lista_Inmuebles.Items.Clear()
        ' The queue holds only the records chosen by modo, so any modo other than 1 or 2 leaves
        ' the list empty.
        For Each Inmueble In lista_inmuebles_en_Memoria
            ' The buyers of a sold property, the tenants of a rented one.
            cadenaReferencias = If(Me.modo = 1, Inmueble.REFERENCIA_CLIENTES_COMPRAR, Inmueble.REFERENCIA_CLIENTES_ALQUILAN)
            contador = 0
            ' Client references are stored back to back in blocks of 8 characters. A
            ' 24-character text gives 3 blocks. With 20 characters the bound is 2.5, so only 2
            ' blocks are checked and the rest is ignored. An empty text checks none.
            For i = 1 To cadenaReferencias.Trim.Length / 8
                ' A reference that appears in two blocks of the same property adds that property
                ' to the list twice.
                If Me.referenciaCliente = cadenaReferencias.Trim.Substring(contador, 8) Then
                    Dim lstVisor(5) As String
                    lstVisor(0) = Inmueble.Tipo_Inmueble.Trim
                    lstVisor(1) = Inmueble.Caracteristicas_Año_Construcción.Trim
                    lstVisor(2) = Inmueble.SituacionInmueble_Localidad.Trim
                    lstVisor(3) = Inmueble.Situación_del_Inmueble.Trim
                    lstVisor(4) = Inmueble.REFERENCIA.Trim
                    Dim itemVisor As New ListViewItem(lstVisor)
                    Me.ListView_Lista_Inmuebles.Items.Add(itemVisor)
                End If
                contador = contador + 8
            Next
        Next

    End Sub

    Private Function cargaInmueblesEnMemoria() As Boolean

        Dim Inmueble As New Estructura_Inmueble01
        Dim Archivo As String = Ruta & "Data\" & "Inmuebles01.dat"
        Dim ok As Boolean = False
        Dim fichero_inmueble As Int32
        Dim i As Double
        Me.lista_inmuebles_en_Memoria = New Queue

        Try
            fichero_inmueble = FreeFile()
            FileClose(fichero_inmueble)
            ' Random mode with record length Len(Inmueble) lets FileGet fetch a record by its
            ' 1-based number.
            FileOpen(fichero_inmueble, Archivo, OpenMode.Random, OpenAccess.ReadWrite, OpenShare.Shared, Len(Inmueble))
            Select Case Me.modo
                Case 1 'VENDIDOS
                    ' LOF divided by Len gives the record count: 5000 bytes of 500-byte records
                    ' give records 1 to 10.
                    For i = 1 To LOF(fichero_inmueble) / Len(Inmueble)
                        FileGet(fichero_inmueble, Inmueble, i)
                        If Inmueble.Situación_del_Inmueble.Trim = "Vendido" Then
                            Me.lista_inmuebles_en_Memoria.Enqueue(Inmueble)
                        End If
                    Next
                Case 2 'ALQUILADOS
                    For i = 1 To LOF(fichero_inmueble) / Len(Inmueble)
                        FileGet(fichero_inmueble, Inmueble, i)
                        If Inmueble.Situación_del_Inmueble.Trim = "Alquilado" Then
                            Me.lista_inmuebles_en_Memoria.Enqueue(Inmueble)
                        End If
                    Next
            End Select
            FileClose(fichero_inmueble)
            ok = True
        Catch ex As Exception
            ' Closing the file here as well releases the file number when a read fails part way.
            FileClose(fichero_inmueble)
            MsgBox("Se ha producido un error en la carga de Inmuebles. " & ex.Message, vbCritical, "Error en la carga de Inmuebles.")
            ok = False
        End Try

        Return ok
    End Function

    Private Sub Button_Cerrar_Click(sender As System.Object, e As System.EventArgs) Handles Button_Cerrar.Click
        Me.Close()
    End Sub

    Private Sub Button_Ver_Seleccionado_Click(sender As Object, e As EventArgs) Handles Button_Ver_Seleccionado.Click
        Dim Inmueble01 As New Ficha_Inmueble
        Inmueble01.referencia_seleccionada = referenciaSeleccionada
        INMUEBLE_NUEVO_GUARDADO = False
        Inmueble01.StartPosition = FormStartPosition.CenterScreen
        ' Show is not modal, so this list stays open and usable alongside the detail form.
        Inmueble01.Show()
    End Sub

    Private Sub Timer_Refrescar_Inmuebles_Tick(sender As System.Object, e As System.EventArgs) Handles Timer_Refrescar_Inmuebles.Tick
        ' The timer switches itself off on its first tick and does nothing else.
        Timer_Refrescar_Inmuebles.Enabled = False
    End Sub

    Private Sub ListView_Lista_Inmuebles_Click(sender As Object, e As EventArgs) Handles ListView_Lista_Inmuebles.Click
        If ListView_Lista_Inmuebles.SelectedItems.Count > 0 Then
            Dim lst As ListViewItem
            lst = Me.ListView_Lista_Inmuebles.SelectedItems(0)
            ' SubItems(4) is the REFERENCIA column filled in by cargaInmueblesRelacionados.
            Me.referenciaSeleccionada = lst.SubItems(4).Text
        End If
    End Sub
End Class
