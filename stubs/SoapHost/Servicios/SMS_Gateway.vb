' Stand-in for the MundoSMS gateway (SOAP RPC/encoded; not the gateway's code). sendsms sends
' nothing: it appends each message it accepts to stubdata/MundoSMS_Enviados.txt (id, number,
' sender, text; one a line) and answers the gateway's status code, computed from the input:
' 3 without user or password, 2 for a number that is not 9 to 15 digits, 4 for a sender empty
' or over 11 characters, 5 for an empty text, 0 when sent.
Imports System.IO
Imports System.Xml

<Servicio("/APIv2/server_soap.php", Espacio:="https://www.mundosms.es/APIv2/server_soap.php")>
Public Class SMS_Gateway
    Implements ISoapPropio

    Public Function Atender(peticion As XmlElement) As String Implements ISoapPropio.Atender
        If peticion.LocalName <> "sendsms" Then Throw New MissingMethodException("MundoSMSWebService", peticion.LocalName)
        Dim Valor = Function(Nombre As String) As String
                        Dim Nodo = peticion.ChildNodes.OfType(Of XmlElement)().FirstOrDefault(Function(N) N.LocalName = Nombre)
                        Return If(Nodo Is Nothing, "", Nodo.InnerText)
                    End Function
        Dim Destino = Valor("destination"), Remitente = Valor("sender"), Mensaje = Valor("message")
        Dim Estado = 0, Id = ""
        If Valor("username") = "" OrElse Valor("password") = "" Then
            Estado = 3
        ElseIf Not (Destino Like New String("#"c, Destino.Length) AndAlso Destino.Length >= 9 AndAlso Destino.Length <= 15) Then
            Estado = 2
        ElseIf Remitente = "" OrElse Remitente.Length > 11 Then
            Estado = 4
        ElseIf Mensaje = "" Then
            Estado = 5
        Else
            Dim Enviados = Host.Fichero("MundoSMS_Enviados.txt")
            Id = CStr(If(File.Exists(Enviados), File.ReadAllLines(Enviados).Length, 0) + 1)
            File.AppendAllText(Enviados, Id & vbTab & Destino & vbTab & Remitente & vbTab & Replace(Replace(Mensaje, vbCr, ""), vbLf, " ") & vbLf)
        End If
        Return "<m:sendsmsResponse xmlns:m=""https://www.mundosms.es/APIv2/server_soap.php"">" &
               "<status_code xsi:type=""xsd:integer"">" & Estado & "</status_code>" &
               "<sms_id xsi:type=""xsd:string"">" & Id & "</sms_id>" &
               "<description_text xsi:type=""xsd:string"">" & If(Estado = 0, "OK", "ERROR") & "</description_text>" &
               "<coste xsi:type=""xsd:double"">0</coste><saldo xsi:type=""xsd:double"">0</saldo></m:sendsmsResponse>"
    End Function

End Class
