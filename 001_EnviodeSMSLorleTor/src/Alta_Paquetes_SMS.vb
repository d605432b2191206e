Imports Envio_de_SMS_LorleTor.Variables_SMS

''' <summary>
''' Buys a package of SMS: the four packages and their prices come from the account service
''' (Dar_Precios, eight 5-character fields as in Precios_Paquetes_Estructura), the chosen one is
''' bought with Compra_Paquete_SMS and the balance on Envio_SMS is refreshed.
''' </summary>
Public Class Alta_Paquetes_SMS
    ''' <summary>
    ''' Filled on Load from the service's answer and read again by Button1_Click, so the package
    ''' sent in the purchase is the one whose text the chosen radio button shows.
    ''' </summary>
    Private Precios As Precios_Paquetes_Estructura

    Private Sub Alta_Paquetes_SMS_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim ACCESO As New Service_Control_SMS.Service_SMS
        Dim Resultado As String

        ' The second argument is the key that Calcula_Nueva_Clave_OJO_Segurity_Online derives from
        ' the order number and its key. The answer is cut into fixed 5-character slices, so field
        ' n starts at 1 + 5·(n−1): package 2 at 11, price 4 at 36.
        Resultado = ACCESO.Dar_Precios(PEDIDO_NUMERO, Calcula_Nueva_Clave_OJO_Segurity_Online(PEDIDO_NUMERO, CLAVE_PEDIDO))

        With Precios
            .Paquete_1 = Mid(Resultado, 1, 5)
            .Precio_1 = Mid(Resultado, 6, 5)
            .Paquete_2 = Mid(Resultado, 11, 5)
            .Precio_2 = Mid(Resultado, 16, 5)
            .Paquete_3 = Mid(Resultado, 21, 5)
            .Precio_3 = Mid(Resultado, 26, 5)
            .Paquete_4 = Mid(Resultado, 31, 5)
            .Precio_4 = Mid(Resultado, 36, 5)
            ' The padded fields are trimmed only for display. For example, a package field "  100"
            ' with a price field "   12" shows as "100 SMS   12 Euros".
            RadioButton1.Text = Trim(.Paquete_1) & " SMS   " & Trim(.Precio_1) & " Euros"
            RadioButton2.Text = Trim(.Paquete_2) & " SMS   " & Trim(.Precio_2) & " Euros"
            RadioButton3.Text = Trim(.Paquete_3) & " SMS   " & Trim(.Precio_3) & " Euros"
            RadioButton4.Text = Trim(.Paquete_4) & " SMS   " & Trim(.Precio_4) & " Euros"
        End With
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim ACCESO As New Service_Control_SMS.Service_SMS
        Dim PAQUETE As String

        ' The trimmed package size, not the price, is what identifies the purchase to the service.
        If RadioButton1.Checked Then PAQUETE = Trim(Precios.Paquete_1)
        If RadioButton2.Checked Then PAQUETE = Trim(Precios.Paquete_2)
        If RadioButton3.Checked Then PAQUETE = Trim(Precios.Paquete_3)
        If RadioButton4.Checked Then PAQUETE = Trim(Precios.Paquete_4)

        ' Only the exact answer "OK" counts as a purchase. Any other text leaves this form open
        ' with the failure message.
        If ACCESO.Compra_Paquete_SMS(PEDIDO_NUMERO, Calcula_Nueva_Clave_OJO_Segurity_Online(PEDIDO_NUMERO, CLAVE_PEDIDO), PAQUETE) = "OK" Then
            MsgBox("Se ha procedido a adquirir un nuevo paquete de SMS", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "Nuevo Paquete")
            ' The balance labels of the Envio_SMS form are refreshed by asking the service again,
            ' and its Contratar_Paquete flag is cleared before this form closes.
            Envio_SMS.Label_SMS_Disponibles.Text = "SMS Disponibles " & Trim(Envio_SMS.Revisa_Los_SMS_Disponibles)
            Envio_SMS.Label_SMS_tenemos.Text = Trim(Envio_SMS.Revisa_Los_SMS_Disponibles)
            Envio_SMS.Contratar_Paquete = False
            Me.Close()
        Else
            MsgBox("No se ha podido adquirir un nuevo paquete de SMS", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "Compra de nuevo paquete no confirmada")
        End If
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub
End Class
