''' <summary>
''' Signs in to the SMS portal automatically inside a hidden embedded browser, then shows the
''' customer's list page. Load starts the navigation, and each DocumentCompleted event dispatches on
''' the page title. The login page is filled with the order number and derived key and submitted
''' once, the list page makes the browser visible, and the closing page closes the form.
''' Acceso_Enviado is the flag that prevents a second submission.
''' </summary>
Public Class Editor_Web

    Private Const URL_Acceso_Cliente As String = "https://www.sms-portal.example/SMS_Control/Acceso_Cliente.aspx"

    Private Acceso_Enviado As Boolean = False

    Private Function Es_Pagina_Del_Portal(ByVal Direccion As Uri) As Boolean
        If Direccion Is Nothing Then Return False
        Dim Esperada As New Uri(URL_Acceso_Cliente)
        ' Only the scheme and host are compared, ignoring case, so any https page on the portal
        ' host passes.
        Return Direccion.Scheme = Uri.UriSchemeHttps AndAlso String.Equals(Direccion.Host, Esperada.Host, StringComparison.OrdinalIgnoreCase)
    End Function

    Private Sub Editor_Web_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The browser stays hidden through the automatic login. It is shown on the list page, or
        ' on the login page if the stored credentials are refused.
        Me.WebBrowser1.Navigate(URL_Acceso_Cliente)
        Me.WebBrowser1.Visible = False

        System.Windows.Forms.Application.DoEvents()

        Me.Width = 853
        Me.Height = 660
    End Sub

    Private Sub WebBrowser1_DocumentCompleted(ByVal sender As System.Object, ByVal e As System.Windows.Forms.WebBrowserDocumentCompletedEventArgs) Handles WebBrowser1.DocumentCompleted
        Dim PAGINA_ACTIVA As String
        PAGINA_ACTIVA = Me.WebBrowser1.Document.Title

        Select Case PAGINA_ACTIVA
            Case Is = "Acceso_Cliente"
                If Not Es_Pagina_Del_Portal(Me.WebBrowser1.Url) Then Exit Sub
                If Acceso_Enviado Then
                    Me.WebBrowser1.Visible = True
                    Exit Sub
                End If
                ' Set before the click, so the next load of the login page counts as a refused
                ' login.
                Acceso_Enviado = True
                Me.WebBrowser1.Document.GetElementById("TextBox1").InnerText = PEDIDO_NUMERO
                Me.WebBrowser1.Document.GetElementById("TextBox2").InnerText = Calcula_Nueva_Clave_OJO_Segurity_Online(PEDIDO_NUMERO, CLAVE_PEDIDO)
                Me.WebBrowser1.Document.GetElementById("Button1").InvokeMember("click")

            Case Is = "Lista_Para_Cliente"
                Me.WebBrowser1.Visible = True
                System.Windows.Forms.Application.DoEvents()

            Case Is = "Finaliza_Cliente"
                Me.Close()

        End Select
    End Sub

End Class
