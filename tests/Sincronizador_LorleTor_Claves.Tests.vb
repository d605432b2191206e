' Part 004 (Sincronizador_LorleTor): Cambio_Claves, the change of user, password, e-mail and the
' ask-every-time flag, and what the form shows on open.
Imports System.IO
Imports G4 = Sincronizador_LorleTor.Variables_Globales

''' <summary>
''' Tests of Cambio_Claves in Sincronizador_LorleTor. Dispose closes any copy of the form left open.
''' </summary>
Public Class Sincronizador_LorleTor_Claves
    Implements IDisposable

    Public Sub Dispose() Implements IDisposable.Dispose
        Cerrar_Formularios(GetType(Sincronizador_LorleTor.Cambio_Claves))
    End Sub

    ' A successful change ends the program (End), so it runs in a second run of this test, in a
    ' process of its own; this one checks what the change left.
    <Fact>
    Public Sub Modificar_cambia_usuario_clave_correo_y_obligatorio()
        If En_el_Hijo() Then
            Cambia_en_este_proceso()
            Return
        End If
        Carpeta_de_Prueba("004_claves")
        G4.PEDIDO_NUMERO = "00000401"
        Lineas_Stub("Acceso_LorleTor_Usuarios.txt", "00000401|", "00000401|ana04|Ana4clave1|ana@correo.example|S|OK", "00000401|luis04|Luis4clave1||S|OK")
        Msg_Msg("C:\LorleTorCloud", 3, "DENTRO")
        G4.Usr_Conectado = "ana04"
        G4.Psw_Conectado = "Ana4clave1"
        Dim F As New Sincronizador_LorleTor.Cambio_Claves
        F.Show()
        Using D As New Dialogos()
            ' Refused here: a password without a digit, and a user and password another user has.
            F.Text_UsrNew.Text = "luis04"
            F.Text_PswNew.Text = "sinnumeros"
            F.Button1.PerformClick()
            F.Text_PswNew.Text = "Luis4clave1"
            F.Button1.PerformClick()
            Assert.Equal({"La clave no es correcta, asegurese de que contiene al menos un numero y una letra y un tamaño mínimo de 8 caracteres",
                          "Modifique la Clave, la clave que ha introducido no se considera segura"}, D.Mensajes)
        End Using
        F.Hide()
        Assert.Equal("ana04|Ana4clave1|ana@correo.example|S|OK", Usuario_Stub("Acceso_LorleTor_Usuarios.txt", "00000401", "ana04"))

        ' The child runs Cambia_en_este_proceso, a fresh process that sets DIRECTORIO_LOCAL
        ' itself. After it, ana04's line holds the new values and ends in an empty field, record 2
        ' reads N and record 3 reads TUNELCERRADO.
        En_Otro_Proceso("Pruebas.Sincronizador_LorleTor_Claves.Modificar_cambia_usuario_clave_correo_y_obligatorio")
        Assert.Equal("ana04nueva|Nueva4clave|nueva@correo.example|N|OK|", Usuario_Stub("Acceso_LorleTor_Usuarios.txt", "00000401", "ana04nueva"))
        Assert.Equal("N", Trim(Msg_Msg("C:\LorleTorCloud", 2).Mensaje))
        Assert.Equal("TUNELCERRADO", Trim(Msg_Msg("C:\LorleTorCloud", 3).Mensaje))
    End Sub

    Private Sub Cambia_en_este_proceso()
        G4.PEDIDO_NUMERO = "00000401"
        G4.DIRECTORIO_LOCAL = "C:\LorleTorCloud"
        G4.Usr_Conectado = "ana04"
        G4.Psw_Conectado = "Ana4clave1"
        Dim F As New Sincronizador_LorleTor.Cambio_Claves
        F.Show()
        F.Text_UsrNew.Text = "ana04nueva"
        F.Text_PswNew.Text = "Nueva4clave"
        F.TextBox_Email.Text = "nueva@correo.example"
        ' Index 1 sets the ask-every-time flag to N, as the parent's assert on the fourth field
        ' shows.
        F.ComboBox_PedirClave.SelectedIndex = 1
        Using D As New Dialogos()
            F.Button1.PerformClick()
        End Using
    End Sub

    <Fact>
    Public Sub Al_abrir_muestra_correo_demo_y_logotipo()
        Carpeta_de_Prueba("004_abrir")
        G4.PEDIDO_NUMERO = "00000401"
        Lineas_Stub("Acceso_LorleTor_Usuarios.txt", "00000401|", "00000401|ana04|Ana4clave1|ana@correo.example|S|OK")
        G4.Usr_Conectado = "ana04"
        ' ES_DEMO is shared by every test, hence its reset in Finally.
        G4.ES_DEMO = True
        ' The logo in the local folder is what makes the form show PictureBox1 at 180 by 90 with a
        ' single border.
        File.Copy(Path.Combine(Raiz, "art", "blank.png"), "C:\LorleTorCloud\LOGOTIPO.JPG")
        Dim F As New Sincronizador_LorleTor.Cambio_Claves
        Try
            F.Show()
            Assert.Equal("ana@correo.example", F.TextBox_Email.Text)
            Assert.True(F.Label_DEMO.Visible)
            Assert.Equal(New Size(180, 90), F.PictureBox1.Size)
            Assert.Equal(BorderStyle.FixedSingle, F.PictureBox1.BorderStyle)
        Finally
            G4.ES_DEMO = False
            F.Hide()
        End Try
    End Sub

End Class
