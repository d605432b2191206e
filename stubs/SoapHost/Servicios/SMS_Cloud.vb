' Stand-in for the customer's cloud service Service_SMS (not the vendor's code): the SMS
' templates of each customer and type, by name, kept in stubdata/SMS_Modelos_<customer>_<type>.xml.
' A call without a customer, or whose service key is not the customer's, is refused.
Imports System.IO
Imports System.Xml.Linq
Imports Envio_de_SMS_LorleTor.Service_Cloud_SMS

<Servicio("/Servicio_Web_LorleTor/Service_SMS.asmx")>
Public Class SMS_Cloud

    Private Function Fichero(User As String, Tipo As String) As String
        Return Host.Fichero("SMS_Modelos_" & User & "_" & Tipo & ".xml")
    End Function

    Private Function Modelos(User As String, Tipo As String) As XElement
        Dim F = Fichero(User, Tipo)
        Return If(File.Exists(F), XElement.Load(F), New XElement("Modelos"))
    End Function

    Private Function Modelo(M As XElement, Nombre As String) As XElement
        Return M.Elements("Modelo").FirstOrDefault(Function(X) X.@Nombre = Nombre)
    End Function

    ' The names of the templates, joined by ";".
    Public Function Lista_Modelos_SMS(User As String, Psw As String, Tipo As String) As String
        If Rechazo(User, Psw) IsNot Nothing Then Return Rechazo(User, Psw)
        Return String.Join(";", Modelos(User, Tipo).Elements("Modelo").Select(Function(X) X.@Nombre))
    End Function

    Public Function Recupera_Modelo_SMS(User As String, Psw As String, Tipo As String, NomModSMS As String) As Estructura_SMS_Text
        If Rechazo(User, Psw) IsNot Nothing Then Return New Estructura_SMS_Text
        Dim X = Modelo(Modelos(User, Tipo), NomModSMS)
        If X Is Nothing Then Return New Estructura_SMS_Text
        Return New Estructura_SMS_Text With {.Remitente = X.<Remitente>.Value, .Texto = X.<Texto>.Value, .OTROS = X.<OTROS>.Value}
    End Function

    ' Creates the template or replaces the one of that name.
    Public Function Guarda_Modelo_SMS(User As String, Psw As String, Tipo As String, NomModSMS As String, ModSMS As Estructura_SMS_Text) As String
        If Rechazo(User, Psw) IsNot Nothing Then Return Rechazo(User, Psw)
        Dim M = Modelos(User, Tipo)
        Dim Nuevo = New XElement("Modelo", New XAttribute("Nombre", NomModSMS), New XElement("Remitente", ModSMS.Remitente), New XElement("Texto", ModSMS.Texto), New XElement("OTROS", ModSMS.OTROS))
        Dim X = Modelo(M, NomModSMS)
        If X Is Nothing Then M.Add(Nuevo) Else X.ReplaceWith(Nuevo)
        M.Save(Fichero(User, Tipo))
        Return "OK"
    End Function

    Public Function Borrar_Modelo_SMS(User As String, Psw As String, Tipo As String, NomModSMS As String) As String
        If Rechazo(User, Psw) IsNot Nothing Then Return Rechazo(User, Psw)
        Dim M = Modelos(User, Tipo)
        Dim X = Modelo(M, NomModSMS)
        If X Is Nothing Then Return "NO EXISTE"
        X.Remove()
        M.Save(Fichero(User, Tipo))
        Return "OK"
    End Function

End Class
