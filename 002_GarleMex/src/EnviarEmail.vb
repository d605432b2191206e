''' <summary>
''' Sender comes from ComboBoxEdit1; recipient, subject and message from TextBox2, TextBox3,
''' TextBox4.
''' </summary>
Public Class EnviarEmail

    Private Sub Button_GuardaDatosInmobiliaria_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_GuardaDatosInmobiliaria.Click

    End Sub
End Class
