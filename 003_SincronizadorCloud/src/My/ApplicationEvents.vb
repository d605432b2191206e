Namespace My

    Partial Friend Class MyApplication

        ''' <summary>
        ''' The start: the order number (and the demo mark) from the licence that the vendor's
        ''' installer writes, the local folder, the cloud's service and FTP addresses from the
        ''' customer's domain, then the sign-in. Once the user is in, the cloud data are checked and
        ''' the tunnel (the main form) runs; otherwise the program ends.
        ''' </summary>
        Private Sub MyApplication_Startup(ByVal sender As Object, ByVal e As Global.Microsoft.VisualBasic.ApplicationServices.StartupEventArgs) Handles Me.Startup
            Dim Licencia As Estructura_Licencia
            Dim Nfl As Integer
            Dim Dominio As String

            DIRECTORIO_LOCAL = "C:\RenraNix_Cloud"
            If System.IO.File.Exists(DIRECTORIO_LOCAL & "\Licencia\RenraNix.lic") Then
                Nfl = FreeFile()
                FileOpen(Nfl, DIRECTORIO_LOCAL & "\Licencia\RenraNix.lic", OpenMode.Random, OpenAccess.Read, OpenShare.Shared, Len(Licencia))
                FileGet(Nfl, Licencia, 1)
                If Val(Mid(Licencia.Licencia, 80, 2)) > 0 Then FileGet(Nfl, Licencia, Val(Mid(Licencia.Licencia, 80, 2)))
                FileClose(Nfl)
                PEDIDO_NUMERO = Mid(Licencia.Licencia, 387, 8)
                ES_DEMO = (UCase(Mid(Licencia.Licencia, 216, 4)) = "DEMO")
            End If

            Dim Acceso As New Servicios_Acceso_WebCloud.Service1
            Dominio = Trim(Split(Acceso.Dominio_y_Ruta_Servidor_Cloud(PEDIDO_NUMERO, Calcula_Nueva_Clave_OJO_Segurity_Online(PEDIDO_NUMERO, Clave_OJO(PEDIDO_NUMERO))), "$&$")(0))
            URL_Servicios = "http://" & Dominio & "/Servicio_Web_Cloud/service1.asmx"
            DOMINIO_FTP = "ftp." & Dominio

            If Entrada2.ShowDialog() <> Global.System.Windows.Forms.DialogResult.OK Then
                e.Cancel = True
                Exit Sub
            End If
            ChequeoDatosServidorCloud.ShowDialog()
        End Sub

    End Class

End Namespace
