''' <summary>
''' Reads the user's saved e-mail account on load and offers its address as the sender; the button
''' then sends a message built from the text boxes through SMTP with that account's host and
''' credentials. Cuenta is filled on load and read on send.
''' </summary>
Public Class EnviarEmail

    ''' <summary>
    ''' The user's e-mail account, the one Herramientas keeps in ConfiguracionEmails(user).dat.
    ''' </summary>
    Dim Cuenta As Estructura_ConfiguracionEMail

    Private Sub EnviarEmail_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim Nombre_Fichero As String = RUTA_LOCAL & "\Data\ConfiguracionEmails" & Nombre_Usuario & ".dat"
        If System.IO.File.Exists(Nombre_Fichero) Then
            Dim Fichero As Integer = FreeFile()
            ' The record length is the size of one account structure, so each record in the file
            ' is one account.
            FileOpen(Fichero, Nombre_Fichero, OpenMode.Random, OpenAccess.Read, OpenShare.Shared, Len(Cuenta))
            ' Only the first record is read, and only when the file holds data; otherwise Cuenta
            ' stays unfilled.
            If LOF(Fichero) / Len(Cuenta) > 0 Then FileGet(Fichero, Cuenta, 1)
            FileClose(Fichero)
        End If
        ' With no file or a blank account, the sender box is left empty for the user to type.
        If Trim(Cuenta.Cuenta) <> "" Then
            ComboBoxEdit1.Properties.Items.Add(Trim(Cuenta.Cuenta))
            ComboBoxEdit1.Text = Trim(Cuenta.Cuenta)
        End If
    End Sub

    ''' <summary>
    ''' Sends the message from the account through its server (its Dominio, with its user and
    ''' password).
    ''' </summary>
    Private Sub Button_GuardaDatosInmobiliaria_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_GuardaDatosInmobiliaria.Click
        Me.Cursor = Cursors.WaitCursor
        Try
            Using Correo As New System.Net.Mail.MailMessage(ComboBoxEdit1.Text.Trim, TextBox2.Text.Trim, TextBox3.Text, TextBox4.Text)
                ' The host is Dominio on the client's default port.
                Using Servidor As New System.Net.Mail.SmtpClient(Trim(Cuenta.Dominio))
                    Servidor.Credentials = New System.Net.NetworkCredential(Trim(Cuenta.Usr), Trim(Cuenta.Psw))
                    Servidor.Send(Correo)
                End Using
            End Using
            Me.Cursor = Cursors.Default
            MsgBox("El Email se ha enviado", MsgBoxStyle.Information, "Email enviado")
            Me.Close()
        Catch ex As Exception
            ' On failure the form stays open, so the user can correct the fields and retry.
            Me.Cursor = Cursors.Default
            MsgBox("No se ha podido enviar el Email, revise la cuenta de correo y la dirección: " & ex.Message, MsgBoxStyle.Information, "Email NO enviado")
        End Try
    End Sub
End Class
