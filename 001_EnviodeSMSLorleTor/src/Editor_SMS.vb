''' <summary>
''' Lets the user compose a reusable SMS template and save it through the cloud SMS web service. On
''' load, two combos are filled in parallel, one with field labels that end in a two-digit code and
''' one with the matching placeholder tokens, and the pairs are copied by index into ListView rows.
''' Button1 inserts the selected row's token into the message. Button2 requires a title, packs the
''' sender and text into fixed-width fields and saves them, and on success refreshes the list on
''' Envio_SMS and closes.
''' </summary>
Public Class Editor_SMS

    Private Sub Editor_SMS_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call Carga_Combos()
        Call Traspasa_Combos_a_ListView()
    End Sub

    Private Sub Carga_Combos()
        ' Both combos are refilled in the same order because rows are later paired by position, so
        ' their item counts must match.
        Combo3.Items.Clear()
        Combo3.Items.Add("Nombre y Apellido             00")
        Combo3.Items.Add("Dirección                     01")
        Combo3.Items.Add("Población                     02")
        Combo3.Items.Add("Provincia                     03")
        Combo3.Items.Add("Teléfono                      04")
        Combo3.Items.Add("C.P                           05")
        Combo3.Items.Add("N.I.F.                        06")
        Combo3.Items.Add("Número de cuenta              07")

        Combo4.Items.Clear()
        Combo4.Items.Add("/*/Nombre y Apellido_______________________/")
        Combo4.Items.Add("/*/Direccion______________________/")
        Combo4.Items.Add("/*/Poblacion_________________/")
        Combo4.Items.Add("/*/Provincia____________/")
        Combo4.Items.Add("/*/Telefono__/")
        Combo4.Items.Add("/*/C.P./")
        Combo4.Items.Add("/*/N.I.F.__/")
        Combo4.Items.Add("/*/Número de cuenta___/")
    End Sub

    Private Sub Traspasa_Combos_a_ListView()
        For i = 0 To Combo3.Items.Count - 1
            ' Drops the last three characters, the two-digit code and the space before it, so "C.P
            ' 05" becomes "C.P" plus its padding spaces.
            Me.ListView1.Items.Add(Mid(Combo3.Items(i), 1, Len(Combo3.Items(i)) - 3))
            Me.ListView1.Items(i).SubItems.Add(Combo4.Items(i))
        Next i
        Me.ListView1.Refresh()

        ' Sorting is switched on only after the loop, because while it is on Items(i) may not be
        ' the row just added, and tokens would pair with the wrong label.
        Me.ListView1.Sorting = Windows.Forms.SortOrder.Ascending
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim vector_1 As Integer
        Dim vector_2 As String

        If Me.ListView1.SelectedIndices.Count = 0 Then Exit Sub
        vector_1 = Me.ListView1.SelectedIndices(0)
        vector_2 = Me.ListView1.Items(vector_1).SubItems(1).Text

        ' Replaces any selected text with the token, or inserts it at the caret when nothing is
        ' selected.
        Me.TextBox_Mensaje_SMS.SelectedText = vector_2
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Me.Close()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        If Trim(Me.TextBox1.Text) = "" Then
            MsgBox("Para poder guardar un mensaje es necesario ponerle un título", MsgBoxStyle.Information, "Falta el Nombre del Modelo de SMS")
            Me.TextBox1.Focus()
            Exit Sub
        End If

        Dim SMS As Service_Cloud_SMS.Estructura_SMS_Text
        Dim Proceso_SMS As String
        Dim OBJETO_WEB As New Service_Cloud_SMS.Service_SMS

        OBJETO_WEB.Url = URL_Servicios_SMS

        SMS = New Service_Cloud_SMS.Estructura_SMS_Text

        With SMS
            ' Fields are padded to fixed widths (11, 160, 50). Longer input is cut to the field
            ' width before padding.
            .OTROS = " ".PadRight(50, " ")
            .Remitente = Mid(Trim(Me.TextBox_DE.Text), 1, 11).PadRight(11, " ")
            .Texto = Mid(Trim(Me.TextBox_Mensaje_SMS.Text), 1, 160).PadRight(160, " ")
        End With

        Proceso_SMS = OBJETO_WEB.Guarda_Modelo_SMS(PEDIDO_NUMERO, Calcula_Nueva_Clave_OJO_Segurity_Online(PEDIDO_NUMERO, CLAVE_PEDIDO), "D", Trim(Me.TextBox1.Text), SMS)
        ' Any reply other than OK, after trimming, is shown as the error, and the form stays open
        ' so the user can retry.
        If Trim(Proceso_SMS) <> "OK" Then
            MsgBox("No se ha podido guardar el modelo de SMS: " & Trim(Proceso_SMS), MsgBoxStyle.Information, "Modelo de SMS no guardado")
            Exit Sub
        End If

        Call Envio_SMS.Actualiza_Lista_de_SMS_CLOUD()

        Me.Close()
    End Sub
End Class
