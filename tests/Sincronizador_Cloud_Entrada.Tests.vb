' Part 003 (Sincronizador_Cloud): the sign-in (Entrada2) and the forgotten password, and the
' helpers that the 003 tests share.
Imports System.IO
Imports G3 = Sincronizador_Cloud.Variables_Globales

''' <summary>
''' Helpers shared by the 003 tests. Each test calls Prepara_003 first because it resets the
''' globals, the customer and user lines, the order's register file and the cloud folder, so no test
''' depends on what an earlier one left behind.
''' </summary>
Public Module Ayudas_003

    ' The customer's cloud folders on the FTP stand-in.
    Public ReadOnly Nube_003 As String = Path.Combine(Raiz, "run", "ftp", "00000301")

    ' The globals that the start and the sign-in set.
    Public Sub Globales_003()
        ' Order 00000301 with jefe03 signed in as supervisor and the window closed. Tests that
        ' need a plain user set Es_Supervisor back to False after this call.
        G3.PEDIDO_NUMERO = "00000301"
        G3.DIRECTORIO_LOCAL = "C:\RenraNix_Cloud"
        G3.URL_Servicios = "http://localhost/Servicio_Web_Cloud/service1.asmx"
        G3.DOMINIO_FTP = "ftp.localhost"
        G3.Usr_Conectado = "jefe03"
        G3.Psw_Conectado = "Jefe3clave1"
        G3.Es_Supervisor = True
        G3.Ventana_Abierta = False
    End Sub

    ' A fresh run folder, the globals, and the stand-ins' customers and users of orders 0000030x
    ' (customer: order, state, own server, acceleration, space; user: order, user, password,
    ' e-mail, ask every time, profile, connected, permissions, sub-agent), with an empty cloud.
    Public Function Prepara_003(nombre As String) As String
        Globales_003()
        Dim Carpeta = Carpeta_de_Prueba(nombre)
        ' Order 00000301 is ALTA with 500 MB, which the space viewer reports. Order 00000302 is
        ' BAJA, which one of the refused sign-ins relies on.
        Lineas_Stub("Cloud_Clientes.txt", "0000030", "00000301|ALTA|SI|NO|500 MB", "00000302|BAJA|NO|NO|100 MB")
        ' jefe03 is SU with connected N and permissions SSSS. ana03 is asked every time, with
        ' profile OK and permissions SNNN. pepe03 belongs to the BAJA order. The sign-in and close
        ' tests watch the connected field move between N and S.
        Lineas_Stub("Cloud_Usuarios.txt", "0000030", "00000301|jefe03|Jefe3clave1|jefe@correo.example|N|SU|N|SSSS|0001",
                    "00000301|ana03|Ana3clave1|ana@correo.example|S|OK|N|SNNN|0001", "00000302|pepe03|Pepe3clave1||S|OK|N||")
        ' Each test starts without this order's register file. File.Delete does not throw when the
        ' file is already absent.
        File.Delete(Path.Combine(Datos_Stubs, "Cloud_Registro_00000301.txt"))
        ' Directory.Delete throws on a missing folder, hence the check. Recreating the folder
        ' leaves the cloud existing and empty.
        If Directory.Exists(Nube_003) Then Directory.Delete(Nube_003, True)
        Directory.CreateDirectory(Nube_003)
        Return Carpeta
    End Function

End Module

''' <summary>
''' Tests of the Entrada2 sign-in form. xUnit builds a new instance per test and calls Dispose after
''' it, so any Entrada2 left open is closed each time.
''' </summary>
Public Class Sincronizador_Cloud_Entrada
    Implements IDisposable

    Public Sub Dispose() Implements IDisposable.Dispose
        Cerrar_Formularios(GetType(Sincronizador_Cloud.Entrada2))
    End Sub

    <Fact>
    Public Sub Un_supervisor_entra_y_el_cliente_lo_sabe_por_Msg()
        ' Es_Supervisor is cleared after Prepara_003, so the later True proves the sign-in set it
        ' from the SU profile. Record 3 starts at PETICION, so DENTRO afterwards shows that the
        ' sign-in answered the request.
        Prepara_003("003_entrada")
        G3.Es_Supervisor = False
        Msg_Msg("C:\RenraNix_Cloud", 3, "PETICION")
        Dim F As New Sincronizador_Cloud.Entrada2
        F.Show()
        F.Text_Usr.Text = "jefe03"
        F.Text_Psw.Text = "Jefe3clave1"
        F.Button1.PerformClick()
        Assert.Equal(DialogResult.OK, F.DialogResult)
        Assert.False(F.Visible)
        Assert.True(G3.Es_Supervisor)
        Assert.True(G3.Es_Un_Servidor_Cloud)
        ' jefe03's ask-every-time field is N, and record 2 carries that N. In the user line, the
        ' connected field goes from N to S.
        Assert.Equal("N", Trim(Msg_Msg("C:\RenraNix_Cloud", 2).Mensaje))
        Assert.Equal("DENTRO", Trim(Msg_Msg("C:\RenraNix_Cloud", 3).Mensaje))
        Assert.Equal("jefe03|Jefe3clave1|jefe@correo.example|N|SU|S|SSSS|0001", Usuario_Stub("Cloud_Usuarios.txt", "00000301", "jefe03"))
    End Sub

    <Theory>
    <InlineData("00000301", "ana03", "Mala3clave", "Nombre o Clave erronea.")>
    <InlineData("00000302", "pepe03", "Pepe3clave1", "El Cliente está de BAJA en el Servidor Cloud, consulte con el departamento Comercial")>
    <InlineData("00000309", "ana03", "Ana3clave1", "El Cliente no existe en la BD del Cloud, consulte con el departamento técnico")>
    Public Sub Sin_acceso_dice_por_que_y_borra_usuario_y_clave(pedido As String, usuario As String, clave As String, mensaje As String)
        ' Three refusals: a wrong password, a customer in BAJA, and order 00000309, which is in no
        ' customer line. Each must show exactly one message, clear both boxes and Usr_Conectado,
        ' and leave the form open without OK.
        Prepara_003("003_sin_acceso")
        G3.PEDIDO_NUMERO = pedido
        Dim F As New Sincronizador_Cloud.Entrada2
        F.Show()
        Using D As New Dialogos()
            F.Text_Usr.Text = usuario
            F.Text_Psw.Text = clave
            F.Button1.PerformClick()
            Assert.Equal({mensaje}, D.Mensajes)
        End Using
        ' Concatenating the three values checks in a single assertion that all of them are empty.
        Assert.Equal("", F.Text_Usr.Text & F.Text_Psw.Text & G3.Usr_Conectado)
        Assert.True(F.Visible)
        Assert.NotEqual(DialogResult.OK, F.DialogResult)
        F.Hide()
    End Sub

    <Fact>
    Public Sub La_clave_maestra_no_entra_sin_licencias_libres()
        Prepara_003("003_maestra")
        Dim F As New Sincronizador_Cloud.Entrada2
        F.Show()
        Using D As New Dialogos()
            F.Text_Usr.Text = "00000301"
            ' The order number as user, with Clave_OJO of it as password, gets past the
            ' credentials but is refused by the licence check, and the form stays open.
            F.Text_Psw.Text = Sincronizador_Cloud.Funciones_Globales.Clave_OJO("00000301")
            F.Button1.PerformClick()
            Assert.Equal({"No existen mas Licencias de usuario disponibles"}, D.Mensajes)
        End Using
        Assert.True(F.Visible)
        Assert.NotEqual(DialogResult.OK, F.DialogResult)
        F.Hide()
    End Sub

    <Fact>
    Public Sub La_clave_olvidada_va_al_correo_del_usuario()
        Prepara_003("003_olvido")
        Dim Correos = Path.Combine(Datos_Stubs, "Cloud_Correos.txt")
        ' The mail file is deleted first, so the lines read at the end are only the one mail this
        ' click sends.
        File.Delete(Correos)
        Dim F As New Sincronizador_Cloud.Entrada2
        F.Show()
        Using D As New Dialogos()
            F.Text_Usr.Text = "ana03"
            ' A link click cannot be performed like a button click, so Llamar invokes the handler
            ' by name with empty link arguments.
            Llamar(F, "LinkLabel1_LinkClicked", New LinkLabelLinkClickedEventArgs(Nothing))
            Assert.Equal({"Su Clave ha sido enviada a su cu correo electrónico"}, D.Mensajes)
        End Using
        Assert.False(F.Visible)
        ' Each mail line holds the address, subject and body separated by tabs. Here the body
        ' carries ana03's stored password from the user line.
        Assert.Equal({"ana@correo.example" & vbTab & "Su clave de acceso" & vbTab & "Usuario: ana03  Clave: Ana3clave1"}, File.ReadAllLines(Correos))
    End Sub

End Class
