''' <summary>
''' The mortgage calculator that Ficha_Inmueble (its sale data, with itself in Tag) and
''' Gestion_Herramientas open: the payment of a loan of Text_Capital at Text_InteresAnua % a year,
''' over Text_NumeroAños years with Combo_PagosAnuales payments a year. Opened from a property
''' card, the payment goes back into that card's mortgage payment.
''' </summary>
Public Class Calculo_Hipoteca

    ''' <summary>
    ''' The payment of each period of a loan repaid in equal payments: the capital times the rate
    ''' of the period, over one less the discount of all the periods. With no interest it is the
    ''' capital shared among the payments.
    ''' </summary>
    Public Shared Function Cuota_Hipoteca(ByVal Capital As Double, ByVal Interes_Anual As Double, ByVal Numero_Años As Double, ByVal Pagos_Anuales As Integer) As Double
        Dim Interes_Periodo As Double = Interes_Anual / 100 / Pagos_Anuales
        Dim Numero_Pagos As Double = Numero_Años * Pagos_Anuales

        If Numero_Pagos <= 0 Then Return 0
        If Interes_Periodo = 0 Then Return Capital / Numero_Pagos
        Return Capital * Interes_Periodo / (1 - (1 + Interes_Periodo) ^ (-Numero_Pagos))
    End Function

    Private Sub SimpleButton_Calcular_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton_Calcular.Click
        Dim Cuota As Double
        Dim Pagos_Anuales As Integer

        If Not IsNumeric(Text_Capital.Text) Or Not IsNumeric(Text_InteresAnua.Text) Or Not IsNumeric(Text_NumeroAños.Text) Or Combo_PagosAnuales.SelectedIndex < 0 Then
            MsgBox("Indique el Capital, el Interés Anual, el Número de Años y los Pagos Anuales", MsgBoxStyle.Information, "Faltan Datos")
            Exit Sub
        End If

        Pagos_Anuales = CInt(Combo_PagosAnuales.Text)
        Cuota = Cuota_Hipoteca(CDbl(Text_Capital.Text), CDbl(Text_InteresAnua.Text), CDbl(Text_NumeroAños.Text), Pagos_Anuales)

        Text_Cuota.Text = Format(Cuota, "#,##0.00")
        Text_TotalIntereses.Text = Format(Cuota * CDbl(Text_NumeroAños.Text) * Pagos_Anuales - CDbl(Text_Capital.Text), "#,##0.00")

        ' Opened from a property card (Tag), the payment goes into the card's mortgage payment.
        If TypeOf Tag Is Ficha_Inmueble Then
            CType(Tag, Ficha_Inmueble).TextBox_Venta_CuotaHipoteca.Text = Text_Cuota.Text
        End If
    End Sub

    Private Sub SimpleButton_Cerrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton_Cerrar.Click
        Close()
    End Sub

End Class
