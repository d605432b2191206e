' Lists the stored properties that match the client held in CLIENTE_PARA_INTERES, which must be
' filled before this form loads. On load the form shows an optional logo and the client's name,
' then calls buscarInmueblesDeInteres. That method reads every record of Inmuebles01.dat into a
' queue and narrows it in stages. Each stage fills a fresh queue and then replaces the old one:
' first by rent or sale interest, then by budget. The remaining properties fill the list view,
' whose fifth column holds the reference that the view button or a double-click passes to a
' Ficha_Inmueble card.
Imports System.IO

Public Class frm_Visor_Inmuebles_Interes
    Private Sub frm_Visor_Inmuebles_Interes_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Cargamos el LOGOTIPO del cliente si dispone de
        If System.IO.File.Exists("C:\LorleTorCloud\LOGOTIPO.JPG") = True Then
            ' The image is copied into a new Bitmap so that the file stream can be closed straight
            ' after. An image built by FromStream needs its stream to stay open, but the copy does
            ' not.
            Dim fs As New IO.FileStream("C:\LorleTorCloud\LOGOTIPO.JPG", IO.FileMode.Open, IO.FileAccess.Read)
            Using Imagen_Leida As Image = Image.FromStream(fs)
                Picture_logoCliente.Image = New Bitmap(Imagen_Leida)
            End Using
            fs.Close()
        End If
        Me.Label_Nombre_Cliente.Text = CLIENTE_PARA_INTERES.Nombre_Apellidos.Trim
        ' The search runs only here, so the list is built once each time the form opens.
        buscarInmueblesDeInteres()
    End Sub


    Private Sub buscarInmueblesDeInteres()
        Dim colaDeBusqueda As New Queue
        Dim colaAuxiliar As New Queue
        Dim valorConstruido As Boolean
        Dim intermediario_indexador As Estructura_Inmueble01
        Dim RUTA_GLOBAL_ As String

        '//Verificamos si el sistema dispone de Inmuebles para comparar, de lo contrario no habrá resultado alguno.
        'Cargamos todos los datos
        RUTA_GLOBAL_ = Ruta + "Data\" + "Inmuebles01.dat"

        ' FreeFile returns an unused file number. The FileClose just before FileOpen makes sure
        ' that number is not left open.
        Dim DDf_inmuebles01 As Integer = FreeFile()
        Try
            FileClose(DDf_inmuebles01)
            ' Random mode with a record length equal to the structure's length, so each FileGet
            ' reads one whole record by its 1-based record number.
            FileOpen(DDf_inmuebles01, RUTA_GLOBAL_, OpenMode.Random, OpenAccess.ReadWrite, OpenShare.Shared, Len(intermediario_indexador))
            ' The record count is the file length divided by the record length. For example, a
            ' 3000-byte file of 300-byte records gives records 1 to 10.
            For i As Double = 1 To LOF(DDf_inmuebles01) / Len(intermediario_indexador)
                FileGet(DDf_inmuebles01, intermediario_indexador, i)
                colaDeBusqueda.Enqueue(intermediario_indexador)
            Next
            FileClose(DDf_inmuebles01)
        Catch ex As Exception
            FileClose(DDf_inmuebles01)
            ' After a read error the message is shown and the search carries on with whatever
            ' records were queued before the failure.
            MsgBox("Se ha producido un error en la carga de Inmuebles. " + ex.Message, MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "Error en la carga de Inmuebles.")
        End Try


        '//Filtramos por: Alquiler/Venta
        If Not CLIENTE_PARA_INTERES.SITUACION_CLIENTE.Trim = "" Then
            ' The texts must match exactly as written. Any other non-empty value queues nothing,
            ' so the list ends up empty.
            Select Case CLIENTE_PARA_INTERES.SITUACION_CLIENTE.Trim
                Case "Interesado en Alquilar"
                    For Each intermediario_indexador In colaDeBusqueda
                        ' The property's situation text is trimmed and must equal the word
                        ' exactly, including case.
                        If intermediario_indexador.Situación_del_Inmueble.Trim = "Alquiler" Then
                            colaAuxiliar.Enqueue(intermediario_indexador)
                        End If
                    Next
                Case "Interesado en Comprar"
                    For Each intermediario_indexador In colaDeBusqueda
                        If intermediario_indexador.Situación_del_Inmueble.Trim = "Venta" Then
                            colaAuxiliar.Enqueue(intermediario_indexador)
                        End If
                    Next
                Case "Interesado en Comprar o Alquilar"
                    For Each intermediario_indexador In colaDeBusqueda
                        ' Properties in either situation pass; any other situation text is
                        ' dropped.
                        If intermediario_indexador.Situación_del_Inmueble.Trim = "Venta" Or intermediario_indexador.Situación_del_Inmueble.Trim = "Alquiler" Then
                            colaAuxiliar.Enqueue(intermediario_indexador)
                        End If
                    Next
            End Select

            'Copiamos los datos
            colaDeBusqueda = colaAuxiliar
        End If


        '//Filtraremos por RANGO de PRECIOS
        'True = AlquilerRango
        'False = VentasRango
        valorConstruido = False

        colaAuxiliar = New Queue
        If valorConstruido = True Then
            colaDeBusqueda = colaAuxiliar
        End If

        '//Filtrado FINAL, excluyendo valores nulos
        colaAuxiliar = New Queue
        ' When both bounds are given, the range is inclusive. For example, Desde "500" and Hasta
        ' "900" keep a rent of 900 and drop 950. If SITUACION_CLIENTE is empty or any other text,
        ' no Case matches and the queue ends up empty. A Hasta with no Desde skips price filtering
        ' altogether, because the ElseIf tests only Desde.
        If Not CLIENTE_PARA_INTERES.presupuesto_Desde.Trim = "" And Not CLIENTE_PARA_INTERES.presupuesto_Hasta.Trim = "" Then
            For Each intermediario_indexador In colaDeBusqueda
                Select Case CLIENTE_PARA_INTERES.SITUACION_CLIENTE.Trim
                    Case "Interesado en Alquilar"
                        ' Both the amount and the bounds must be numeric text for CInt to convert
                        ' them.
                        If CInt(intermediario_indexador.Alquiler_Importe_General.Trim) >= CInt(CLIENTE_PARA_INTERES.presupuesto_Desde.Trim) And CInt(intermediario_indexador.Alquiler_Importe_General.Trim) <= CInt(CLIENTE_PARA_INTERES.presupuesto_Hasta.Trim) Then
                            colaAuxiliar.Enqueue(intermediario_indexador)
                        End If
                    Case "Interesado en Comprar"
                        If CInt(intermediario_indexador.Ventas_Precio_Venta.Trim) >= CInt(CLIENTE_PARA_INTERES.presupuesto_Desde.Trim) And CInt(intermediario_indexador.Ventas_Precio_Venta.Trim) <= CInt(CLIENTE_PARA_INTERES.presupuesto_Hasta.Trim) Then
                            colaAuxiliar.Enqueue(intermediario_indexador)
                        End If
                    Case "Interesado en Comprar o Alquilar"
                        ' Rental properties are compared by rent. Every other property is compared
                        ' by sale price.
                        If intermediario_indexador.Situación_del_Inmueble.Trim = "Alquiler" Then
                            If CInt(intermediario_indexador.Alquiler_Importe_General.Trim) >= CInt(CLIENTE_PARA_INTERES.presupuesto_Desde.Trim) And CInt(intermediario_indexador.Alquiler_Importe_General.Trim) <= CInt(CLIENTE_PARA_INTERES.presupuesto_Hasta.Trim) Then
                                colaAuxiliar.Enqueue(intermediario_indexador)
                            End If
                        ElseIf CInt(intermediario_indexador.Ventas_Precio_Venta.Trim) >= CInt(CLIENTE_PARA_INTERES.presupuesto_Desde.Trim) And CInt(intermediario_indexador.Ventas_Precio_Venta.Trim) <= CInt(CLIENTE_PARA_INTERES.presupuesto_Hasta.Trim) Then
                            colaAuxiliar.Enqueue(intermediario_indexador)
                        End If
                End Select
            Next
            colaDeBusqueda = colaAuxiliar
        ElseIf Not CLIENTE_PARA_INTERES.presupuesto_Desde.Trim = "" Then
            'Aplicar dos formas de filtro: en el modo de compra o en el modo de alquiler.
            For Each intermediario_indexador In colaDeBusqueda
                Select Case CLIENTE_PARA_INTERES.SITUACION_CLIENTE.Trim
                    Case "Interesado en Alquilar"
                        If CInt(intermediario_indexador.Alquiler_Importe_General.Trim) >= CInt(CLIENTE_PARA_INTERES.presupuesto_Desde.Trim) Then
                            colaAuxiliar.Enqueue(intermediario_indexador)
                        End If
                    Case "Interesado en Comprar"
                        If CInt(intermediario_indexador.Ventas_Precio_Venta.Trim) >= CInt(CLIENTE_PARA_INTERES.presupuesto_Desde.Trim) Then
                            colaAuxiliar.Enqueue(intermediario_indexador)
                        End If
                    Case "Interesado en Comprar o Alquilar"
                        If intermediario_indexador.Situación_del_Inmueble.Trim = "Alquiler" Then
                            If CInt(intermediario_indexador.Alquiler_Importe_General.Trim) >= CInt(CLIENTE_PARA_INTERES.presupuesto_Desde.Trim) Then
                                colaAuxiliar.Enqueue(intermediario_indexador)
                            End If
                        ElseIf CInt(intermediario_indexador.Ventas_Precio_Venta.Trim) >= CInt(CLIENTE_PARA_INTERES.presupuesto_Desde.Trim) Then
                            colaAuxiliar.Enqueue(intermediario_indexador)
                        End If
                End Select
            Next
            colaDeBusqueda = colaAuxiliar
        End If


        '//AQUI CONSTRUIRE LA TABLA VISIBLE.
        ListView_Lista_Inmuebles.Items.Clear()
        ' _items has six slots, 0 to 5, but only 0 to 4 are filled. The first slot becomes the row
        ' text and the rest become subitems, so the reference ends up in SubItems(4).
        Dim _items(5) As String
        ' The one array is refilled for each property before its row is built, so every field is
        ' overwritten on each pass.
        For Each intermediario_indexador In colaDeBusqueda
            _items(0) = intermediario_indexador.Tipo_Inmueble.Trim
            _items(1) = intermediario_indexador.Caracteristicas_Año_Construcción.Trim
            _items(2) = intermediario_indexador.SituacionInmueble_Localidad.Trim
            _items(3) = intermediario_indexador.Situación_del_Inmueble.Trim
            _items(4) = intermediario_indexador.REFERENCIA.Trim
            Dim item As ListViewItem = New ListViewItem(_items)
            ListView_Lista_Inmuebles.Items.Add(item)
            ListView_Lista_Inmuebles.Refresh()
        Next
    End Sub

    Private Sub Button_Cerrar_Click(sender As System.Object, e As System.EventArgs) Handles Button_Cerrar.Click
        Me.Close()
    End Sub

    ' The property of the selected row (its reference, the hidden fifth column) in its card.
    Private Sub Button_Ver_Seleccionado_Click(sender As Object, e As EventArgs) Handles Button_Ver_Seleccionado.Click, ListView_Lista_Inmuebles.DoubleClick
        ' With no row selected, both the button and the double-click do nothing.
        If ListView_Lista_Inmuebles.SelectedItems.Count = 0 Then Exit Sub
        Dim Inmueble01 As New Ficha_Inmueble
        ' Only the first selected row is used.
        Inmueble01.referencia_seleccionada = ListView_Lista_Inmuebles.SelectedItems(0).SubItems(4).Text
        ' The shared flag INMUEBLE_NUEVO_GUARDADO is cleared before the card opens.
        INMUEBLE_NUEVO_GUARDADO = False
        Inmueble01.StartPosition = FormStartPosition.CenterScreen
        ' Show is non-modal, so this list stays usable and several cards can be open at once.
        Inmueble01.Show()
    End Sub

End Class
