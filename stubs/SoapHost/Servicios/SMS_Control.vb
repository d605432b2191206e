' Stand-in for the SMS provider's account service Service_SMS (not the provider's code): each
' customer's SMS account (registered, balance, whether a purchase asks for confirmation, last
' package bought) in stubdata/SMS_Cuenta_<customer>.txt, and the log of sent SMS beside it.
' Buying is billing: the stand-in never sells. A purchase goes through only for an account whose
' file says Pagado=SI, which only a test writes.
Imports System.IO

<Servicio("/SMS/Service_SMS.asmx", Espacio:="https://www.smsprovider.example/SMS/")>
Public Class SMS_Control

    Private Const BIENVENIDA As Integer = 30
    ' The packages on sale: SMS and price in euros.
    Private ReadOnly Paquetes(,) As Integer = {{300, 18}, {1000, 55}, {3000, 150}, {10000, 450}}

    Private Function Cuenta(User As String) As Dictionary(Of String, String)
        Dim F = Host.Fichero("SMS_Cuenta_" & User & ".txt")
        If User = "" OrElse Not File.Exists(F) Then Return Nothing
        Return File.ReadAllLines(F).Select(Function(L) L.Split({"="c}, 2)).ToDictionary(Function(P) P(0), Function(P) P(1))
    End Function

    Private Sub Guarda(User As String, C As Dictionary(Of String, String))
        File.WriteAllLines(Host.Fichero("SMS_Cuenta_" & User & ".txt"), C.Select(Function(P) P.Key & "=" & P.Value))
    End Sub

    ' Registers the customer; Confirma is whether a new purchase asks for confirmation (SI/NO).
    Public Function Alta_Servicio(User As String, Psw As String, Confirma As String) As String
        If Trim(User) = "" Then Return "ERROR"
        If Cuenta(User) IsNot Nothing Then Return "YA EXISTE"
        Guarda(User, New Dictionary(Of String, String) From {{"Confirma", UCase(Trim(Confirma))}, {"Saldo", "0"}, {"Bienvenida", "NO"}, {"Paquete", ""}, {"Pagado", "NO"}})
        Return "OK"
    End Function

    ' As Alta_Servicio, and the welcome credit, once per customer.
    Public Function Alta_Servicio_30(User As String, Psw As String, Confirma As String) As String
        Dim R = Alta_Servicio(User, Psw, Confirma)
        Dim C = Cuenta(User)
        If C Is Nothing OrElse C("Bienvenida") = "SI" Then Return R
        C("Saldo") = CStr(CInt(C("Saldo")) + BIENVENIDA)
        C("Bienvenida") = "SI"
        Guarda(User, C)
        Return "OK"
    End Function

    Public Function Chequea_ALTA_SMS(User As String, Psw As String) As String
        Return If(Cuenta(User) Is Nothing, "NO EXISTE", "EXISTE")
    End Function

    Public Function Disponible_SMS(User As String, Psw As String) As String
        Dim C = Cuenta(User)
        Return If(C Is Nothing, "0", C("Saldo"))
    End Function

    ' Takes the SMS sent off the balance and answers the new balance.
    Public Function Consume_SMS(User As String, Psw As String, SMS_Consumidos As String) As String
        Dim C = Cuenta(User)
        If C Is Nothing Then Return "0"
        Dim N = CInt(Val(SMS_Consumidos))
        If N > 0 AndAlso N <= CInt(C("Saldo")) Then
            C("Saldo") = CStr(CInt(C("Saldo")) - N)
            Guarda(User, C)
        End If
        Return C("Saldo")
    End Function

    Public Function Guarda_SMS(User As String, Psw As String, SMS_Telefono As String, SMS_Text As String) As String
        If Cuenta(User) Is Nothing Then Return "NO EXISTE"
        File.AppendAllText(Host.Fichero("SMS_Cuenta_" & User & ".log"), Now.ToString("s") & vbTab & SMS_Telefono & vbTab & Replace(SMS_Text, vbCrLf, " ") & vbLf)
        Return "OK"
    End Function

    Public Function Ver_Si_Requiere_Confirmacion_Compra(User As String, Psw As String) As String
        Dim C = Cuenta(User)
        Return If(C Is Nothing, "SI", C("Confirma"))
    End Function

    ' The four packages and their prices, eight fields of 5 characters.
    Public Function Dar_Precios(User As String, Psw As String) As String
        Dim R = ""
        For i = 0 To 3
            R &= CStr(Paquetes(i, 0)).PadLeft(5) & CStr(Paquetes(i, 1)).PadLeft(5)
        Next
        Return R
    End Function

    Public Function Compra_Paquete_SMS(User As String, Psw As String, Num_SMS As String) As String
        Dim C = Cuenta(User)
        If C Is Nothing Then Return "NO EXISTE"
        Dim N = CInt(Val(Num_SMS))
        If Not Enumerable.Range(0, 4).Any(Function(i) Paquetes(i, 0) = N) Then Return "PAQUETE NO VALIDO"
        If C("Pagado") <> "SI" Then Return "NO PAGADO"
        C("Saldo") = CStr(CInt(C("Saldo")) + N)
        C("Paquete") = CStr(N)
        Guarda(User, C)
        Return "OK"
    End Function

    ' Buys again the last package bought.
    Public Function Repite_Compra_Paquete_SMS(User As String, Psw As String) As String
        Dim C = Cuenta(User)
        If C Is Nothing OrElse C("Paquete") = "" Then Return "SIN PAQUETE"
        Return Compra_Paquete_SMS(User, Psw, C("Paquete"))
    End Function

    ' Sends the customer (to the mobile given) the warning that fewer than 250 SMS are left.
    Public Function Envia_Aviso_250_SMS(User As String, Psw As String, Num_SMS As String) As String
        Dim C = Cuenta(User)
        If C Is Nothing Then Return "NO EXISTE"
        If CInt(C("Saldo")) >= 250 Then Return "NO"
        Return Guarda_SMS(User, Psw, Num_SMS, "Quedan " & C("Saldo") & " SMS disponibles")
    End Function

End Class
