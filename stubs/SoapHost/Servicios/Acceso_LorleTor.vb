' Stand-in for the vendor's access service Service1_Lorletor (sign-in and customer data), not
' the vendor's code. Further operations are added in Partial files beside this one.
<Servicio("/Servicios_Acceso_LorleTor/Service1_Lorletor.asmx")>
Partial Public Class Acceso_LorleTor

    ' The customer's domain, from which the programs build their service URLs and ftp.<domain>:
    ' this machine, as the host's setting says.
    Public Function Dominio_y_Ruta_Servidor_LorleTor(ByVal Pedido_Lamb As String, ByVal Psw_Lamb As String) As String
        Return Dominio
    End Function

End Class
