' Rest of the shared module Variables_Globales (001_EnviodeSMSLorleTor/src/Variables_Globales.vb
' holds its first part); 002 and 004 compile this file too (linked).
Partial Public Module Variables_Globales

    Public Usr_Conectado As String
    Public Psw_Conectado As String
    Public URL_Servicios As String
    Public ES_DEMO As Boolean
    Public Es_Supervisor As Boolean
    Public Es_Un_Servidor_Cloud As Boolean
    Public Ventana_Abierta As Boolean

    ' Msg\Msg.Msg, the file through which GarleMex and its synchroniser talk: record 1 the
    ' synchroniser's heartbeat, record 2 "N" when no password is asked, record 3 the requests
    ' ("PETICION", "DENTRO", "TUNELCERRADO").
    Public Structure Estructura_Msg
        <VBFixedString(25)> Public DiaHora As String
        <VBFixedString(100)> Public Mensaje As String
    End Structure

    Public Structure Estructura_DiaHoraEntrada
        <VBFixedString(25)> Public DiaHora As String
        <VBFixedString(8)> Public NumeroPedido As String
    End Structure

    Public Structure Estructura_RegistroUsuario
        <VBFixedString(10)> Public NumeroRegistroActual As String
    End Structure

End Module
