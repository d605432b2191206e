''' <summary>
''' Login dialog for the cloud service. On load it shows an optional logo from a local file and a
''' demo label, and it strips punctuation from the user and password boxes as they are typed. It
''' then checks the credentials against the Servicios_Acceso_WebCloud web service. Each service call
''' identifies the client by PEDIDO_NUMERO plus a key built by
''' Calcula_Nueva_Clave_OJO_Segurity_Online from Clave_OJO(PEDIDO_NUMERO). A successful login sets
''' the shared globals Usr_Conectado, Psw_Conectado, Es_Supervisor and Es_Un_Servidor_Cloud, writes
''' status records to the local Msg.Msg file, sets DialogResult to OK and hides the form.
''' </summary>
Public Class Entrada2

    Private Sub Entrada2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Centra el Formulario en la Pantalla
        Dim Centrar As Point
        ' Half the working area minus half the form. For example, a 1920x1040 working area and a
        ' 400x300 form give the point (760, 370).
        Centrar = New Point(((Screen.PrimaryScreen.WorkingArea.Width / 2) - (Me.Width / 2)), (Screen.PrimaryScreen.WorkingArea.Height / 2) - (Me.Height / 2))
        Me.Location = Centrar
        ' Comprueba si se ha grabado el logotipo en el Servidor
        If System.IO.File.Exists("C:\RenraNix_Cloud\LOGOTIPO.DAT") Then
            ' The picture box is resized and moved only when the logo file exists; otherwise the
            ' designer layout stays as it is.
            Me.PictureBox1.Width = 180
            Me.PictureBox1.Height = 90
            Dim StrmFile As New System.IO.FileStream("C:\RenraNix_Cloud\LOGOTIPO.DAT", IO.FileMode.Open, IO.FileAccess.Read)
            ' The decoded image is copied into a new Bitmap so the copy no longer depends on the
            ' stream, which lets the stream be closed and the original image disposed.
            Using Imagen_Leida As Image = Image.FromStream(StrmFile)
                Me.PictureBox1.Image = New Bitmap(Imagen_Leida)
            End Using
            StrmFile.Close()
            Me.PictureBox1.BorderStyle = BorderStyle.FixedSingle
            Me.PictureBox1.Top = 42
        End If
        ' The demo label follows the global ES_DEMO flag every time the form loads.
        If ES_DEMO = True Then
            Me.Label_DEMO.Visible = True
        Else
            Me.Label_DEMO.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Sends the user's key by email through the web service, addressed by the typed user name.
    ''' </summary>
    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        ' Enviar correo al usuario
        If Trim(Me.Text_Usr.Text) = "" Then
            ' A blank or all-space user name stops here, before any service call.
            MsgBox("Ponga el nombre de Usuario y pulse de nuevo", MsgBoxStyle.Information, "Es necesario el Nombre de Usuario")
            Exit Sub
        End If
        Dim Operador20 As New Servicios_Acceso_WebCloud.Service1
        Dim Mensaje As String
        Dim Respuesta As String
        Mensaje = Calcula_Nueva_Clave_OJO_Segurity_Online(PEDIDO_NUMERO, Clave_OJO(PEDIDO_NUMERO))
        ' The service must answer exactly "OK" for success; any other text is shown to the user as
        ' the reason for failure.
        Respuesta = Operador20.Enviar_Correo_al_Usuario(PEDIDO_NUMERO, Mensaje, Me.Text_Usr.Text, "")
        If Respuesta = "OK" Then
            MsgBox("Su Clave ha sido enviada a su cu correo electrónico", MsgBoxStyle.Information, "CLAVE ENVIADA")
        Else
            MsgBox("Su Clave no ha posido ser enviada a su correo electronico por la siguiente causa :  " & Respuesta, MsgBoxStyle.Information, "CLAVE NO ENVIADA")
            ' On failure the form stays open so the user can retry; it is hidden only after a
            ' successful send.
            Exit Sub
        End If
        Me.Hide()
    End Sub

    ''' <summary>
    ''' Validates the login, either by pressing the button or by Enter in the password box, which
    ''' calls this handler directly.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Confirmar Acceso 
        If Trim(Me.Text_Psw.Text) = "" Or Trim(Me.Text_Usr.Text) = "" Then
            ' Either box blank after trimming returns silently, with no message.
            Exit Sub
        End If
        Dim Operador20 As New Servicios_Acceso_WebCloud.Service1
        Dim Respuesta As String
        Dim Mensaje As String
        Dim Validar As String
        Dim Passsword As String
        Dim Nombre_BBDD_Cliente As String
        Dim Clave_Station As String
        ' Comprueba si es la clave del cliente
        If Me.Text_Psw.Text = Clave_OJO(Me.Text_Usr.Text) Then
            ' es la clave del cliente 
            Nombre_BBDD_Cliente = PEDIDO_NUMERO
            Mensaje = Calcula_Nueva_Clave_OJO_Segurity_Online(PEDIDO_NUMERO, Clave_OJO(PEDIDO_NUMERO))
            Clave_Station = Operador20.Devuelve_Numero_Licencias_Disponibles(PEDIDO_NUMERO, Mensaje)
            ' Val turns a non-numeric reply into 0, so any error text from the service counts as
            ' "no licences". For example, "3" passes and "ERROR" does not.
            If Val(Clave_Station) > 0 Then
                ' The connected globals take the client's own number and key, not the typed
                ' values.
                Usr_Conectado = PEDIDO_NUMERO
                Psw_Conectado = Clave_OJO(PEDIDO_NUMERO)
                ' Llamado al formulario de Cambio de Claves
                Cambio_Claves.Show()
                ' The key-change form is pre-filled with the current name and key, and the
                ' new-value boxes are cleared.
                Cambio_Claves.Text_Pedido.Text = Me.Text_Usr.Text
                Cambio_Claves.Text_UsrOld.Text = Me.Text_Usr.Text
                Cambio_Claves.Text_PswOld.Text = Me.Text_Psw.Text
                Cambio_Claves.Text_UsrNew.Text = ""
                Cambio_Claves.Text_PswNew.Text = ""
                Me.DialogResult = DialogResult.OK
                Me.Hide()
            Else
                MsgBox("No existen mas Licencias de usuario disponibles", MsgBoxStyle.Information, "Sin Licencias de usuario")
                Me.Text_Usr.Text = ""
                Me.Text_Psw.Text = ""
            End If
            Exit Sub
        End If
        Nombre_BBDD_Cliente = PEDIDO_NUMERO
        Mensaje = Calcula_Nueva_Clave_OJO_Segurity_Online(PEDIDO_NUMERO, Clave_OJO(PEDIDO_NUMERO))
        ' The globals hold the typed credentials before the server answers; each rejection case
        ' below resets them to empty.
        Usr_Conectado = Me.Text_Usr.Text
        Psw_Conectado = Me.Text_Psw.Text
        Validar = Usr_Conectado
        Passsword = Psw_Conectado
        Try
            ' Only a failure of this call is reported as a connection problem, and the handler
            ' then stops.
            Respuesta = Operador20.Confirma_Acceso(Nombre_BBDD_Cliente, Mensaje, Validar, Passsword)
        Catch EX As Exception
            MsgBox("Revise su conexión a Internet, no es posible conectar con el Servidor (" & EX.Message & ")", MsgBoxStyle.Information, "Sin conexión con el Servidor")
            Exit Sub
        End Try
        ' The reply of Revisa_Obligatorio_Clave reuses Mensaje and is stored in record 2 of the
        ' local Msg.Msg file.
        Mensaje = Operador20.Revisa_Obligatorio_Clave(Nombre_BBDD_Cliente, Mensaje, Validar, Passsword)
        Dim Nfl As Integer
        Nfl = FreeFile()
        Dim Msg As Estructura_Msg
        Try
            FileClose(Nfl)
            ' Msg.Msg is a random-access file whose record length is the size of Estructura_Msg,
            ' so record numbers address fixed slots.
            FileOpen(Nfl, DIRECTORIO_LOCAL & "\Msg\Msg.Msg", OpenMode.Random, OpenAccess.ReadWrite, OpenShare.Shared, Len(Msg))
            ' The text is padded with spaces to 100 characters so it fills the record's message
            ' field.
            Msg.Mensaje = Mensaje.PadRight(100, " ")
            FilePut(Nfl, Msg, 2)
            FileClose(Nfl)
        Catch Ex As Exception
            ' Any file error is swallowed after closing the file number, so login continues even
            ' if Msg.Msg is missing.
            FileClose(Nfl)
        End Try
        ' The four known rejection texts each show a message and clear both boxes and both
        ' connected globals.
        Select Case Respuesta
            Case "ERROR CLAVE"
                MsgBox("Error en la Clave de Acceso al Servicio, consulte con el departamento técnico", MsgBoxStyle.Information, Respuesta)
                Me.Text_Usr.Text = ""
                Me.Text_Psw.Text = ""
                Usr_Conectado = Me.Text_Usr.Text
                Psw_Conectado = Me.Text_Psw.Text
            Case "CLIENTE NO EXISTE EN CLOUD"
                MsgBox("El Cliente no existe en la BD del Cloud, consulte con el departamento técnico", MsgBoxStyle.Information, Respuesta)
                Me.Text_Usr.Text = ""
                Me.Text_Psw.Text = ""
                Usr_Conectado = Me.Text_Usr.Text
                Psw_Conectado = Me.Text_Psw.Text
            Case "BAJA"
                MsgBox("El Cliente está de BAJA en el Servidor Cloud, consulte con el departamento Comercial", MsgBoxStyle.Information, Respuesta)
                Me.Text_Usr.Text = ""
                Me.Text_Psw.Text = ""
                Usr_Conectado = Me.Text_Usr.Text
                Psw_Conectado = Me.Text_Psw.Text
            Case "EL USUARIO NO EXISTE"
                MsgBox("Nombre o Clave erronea.", MsgBoxStyle.Information, Respuesta)
                Me.Text_Usr.Text = ""
                Me.Text_Psw.Text = ""
                Usr_Conectado = Me.Text_Usr.Text
                Psw_Conectado = Me.Text_Psw.Text
            Case Else
                ' Si no ay error ok
                If Mid(Respuesta, 1, 2) = "OK" Or Mid(Respuesta, 1, 2) = "SU" Then
                    ' Characters 3 to 10 of the reply must equal the licence's client number. For
                    ' example, "SU12345678" passes only when PEDIDO_NUMERO is "12345678".
                    If PEDIDO_NUMERO = Mid(Respuesta, 3, 8) Then
                        Dim Operador30 As New Servicios_Acceso_WebCloud.Service1
                        Mensaje = Operador30.Tipo_de_Servidor_Cloud(PEDIDO_NUMERO, Calcula_Nueva_Clave_OJO_Segurity_Online(PEDIDO_NUMERO, Clave_OJO(PEDIDO_NUMERO)))
                        ' The server type is cloud only when the service reply starts with "SI".
                        If Mid(Mensaje, 1, 2) = "SI" Then
                            Es_Un_Servidor_Cloud = True
                        Else
                            Es_Un_Servidor_Cloud = False
                        End If
                        Es_Supervisor = (Mid(Respuesta, 1, 2) = "SU")
                        Nfl = FreeFile()
                        Try
                            FileClose(Nfl)
                            FileOpen(Nfl, DIRECTORIO_LOCAL & "\Msg\Msg.Msg", OpenMode.Random, OpenAccess.ReadWrite, OpenShare.Shared, Len(Msg))
                            ' Record 3 is read before being overwritten with "DENTRO", marking in
                            ' the local file that the user is logged in.
                            FileGet(Nfl, Msg, 3)
                            Msg.Mensaje = "DENTRO".PadRight(100, " ")
                            FilePut(Nfl, Msg, 3)
                            FileClose(Nfl)
                        Catch Ex As Exception
                            FileClose(Nfl)
                        End Try
                        ' The caller reads DialogResult OK as a successful login.
                        Me.DialogResult = DialogResult.OK
                        Me.Hide()
                        Exit Sub
                    End If
                    ' The credentials were valid but belong to a different client, so the login is
                    ' refused and the fields are cleared.
                    MsgBox("Se esta intentando acceder a un BD de un Cliente distinto al de la Licencia: " & PEDIDO_NUMERO, MsgBoxStyle.Information, Respuesta)
                    Me.Text_Usr.Text = ""
                    Me.Text_Psw.Text = ""
                    Usr_Conectado = Me.Text_Usr.Text
                    Psw_Conectado = Me.Text_Psw.Text
                    Exit Sub
                End If
        End Select
    End Sub

    ''' <summary>
    ''' Setting KeyChar to Chr(0) cancels the keystroke, so none of the listed punctuation
    ''' characters can reach the password box.
    ''' </summary>
    Private Sub Text_Psw_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Text_Psw.KeyPress
        If e.KeyChar = "." Then
            e.KeyChar = Chr(0)
        End If
        If e.KeyChar = "," Then
            e.KeyChar = Chr(0)
        End If
        If e.KeyChar = ";" Then
            e.KeyChar = Chr(0)
        End If
        If e.KeyChar = ":" Then
            e.KeyChar = Chr(0)
        End If
        If e.KeyChar = "/" Then
            e.KeyChar = Chr(0)
        End If
        If e.KeyChar = "\" Then
            e.KeyChar = Chr(0)
        End If
        If e.KeyChar = "@" Then
            e.KeyChar = Chr(0)
        End If
        If e.KeyChar = "#" Then
            e.KeyChar = Chr(0)
        End If
        If e.KeyChar = "*" Then
            e.KeyChar = Chr(0)
        End If
        If e.KeyChar = "-" Then
            e.KeyChar = Chr(0)
        End If
        If e.KeyChar = "+" Then
            e.KeyChar = Chr(0)
        End If
        If e.KeyChar = "_" Then
            e.KeyChar = Chr(0)
        End If
        If e.KeyChar = "<" Then
            e.KeyChar = Chr(0)
        End If
        If e.KeyChar = ">" Then
            e.KeyChar = Chr(0)
        End If
        If e.KeyChar = "!" Then
            e.KeyChar = Chr(0)
        End If
        If e.KeyChar = "(" Then
            e.KeyChar = Chr(0)
        End If
        If e.KeyChar = ")" Then
            e.KeyChar = Chr(0)
        End If
        If e.KeyChar = "=" Then
            e.KeyChar = Chr(0)
        End If
        If e.KeyChar = "?" Then
            e.KeyChar = Chr(0)
        End If
        If e.KeyChar = "¿" Then
            e.KeyChar = Chr(0)
        End If
        If e.KeyChar = "¡" Then
            e.KeyChar = Chr(0)
        End If
        If e.KeyChar = "|" Then
            e.KeyChar = Chr(0)
        End If
        If e.KeyChar = "ª" Then
            e.KeyChar = Chr(0)
        End If
        If e.KeyChar = "º" Then
            e.KeyChar = Chr(0)
        End If
        If e.KeyChar = "&" Then
            e.KeyChar = Chr(0)
        End If
        If Asc(e.KeyChar) = 13 Then
            Me.Text_Psw.Focus()
        End If
        ' Enter is consumed and acts as a click on the confirm button.
        If Asc(e.KeyChar) = 13 Then
            e.KeyChar = Chr(0)
            Me.Text_Psw.Focus()
            Call Button1_Click(Me.Button1, System.EventArgs.Empty)
        End If
    End Sub

    Private Sub Text_Psw_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Text_Psw.TextChanged
        Dim Ancho As Integer
        Dim Longitud As Integer
        Ancho = Me.PictureBox2.Width
        Longitud = Len(Trim(Me.Text_Psw.Text))
    End Sub

    ''' <summary>
    ''' This uses the same character filter as the password box, so a user name cannot contain any
    ''' of these characters.
    ''' </summary>
    Private Sub Text_Usr_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Text_Usr.KeyPress
        If e.KeyChar = "." Then
            e.KeyChar = Chr(0)
        End If
        If e.KeyChar = "," Then
            e.KeyChar = Chr(0)
        End If
        If e.KeyChar = ";" Then
            e.KeyChar = Chr(0)
        End If
        If e.KeyChar = ":" Then
            e.KeyChar = Chr(0)
        End If
        If e.KeyChar = "/" Then
            e.KeyChar = Chr(0)
        End If
        If e.KeyChar = "\" Then
            e.KeyChar = Chr(0)
        End If
        If e.KeyChar = "@" Then
            e.KeyChar = Chr(0)
        End If
        If e.KeyChar = "#" Then
            e.KeyChar = Chr(0)
        End If
        If e.KeyChar = "*" Then
            e.KeyChar = Chr(0)
        End If
        If e.KeyChar = "-" Then
            e.KeyChar = Chr(0)
        End If
        If e.KeyChar = "+" Then
            e.KeyChar = Chr(0)
        End If
        If e.KeyChar = "_" Then
            e.KeyChar = Chr(0)
        End If
        If e.KeyChar = "<" Then
            e.KeyChar = Chr(0)
        End If
        If e.KeyChar = ">" Then
            e.KeyChar = Chr(0)
        End If
        If e.KeyChar = "!" Then
            e.KeyChar = Chr(0)
        End If
        If e.KeyChar = "(" Then
            e.KeyChar = Chr(0)
        End If
        If e.KeyChar = ")" Then
            e.KeyChar = Chr(0)
        End If
        If e.KeyChar = "=" Then
            e.KeyChar = Chr(0)
        End If
        If e.KeyChar = "?" Then
            e.KeyChar = Chr(0)
        End If
        If e.KeyChar = "¿" Then
            e.KeyChar = Chr(0)
        End If
        If e.KeyChar = "¡" Then
            e.KeyChar = Chr(0)
        End If
        If e.KeyChar = "|" Then
            e.KeyChar = Chr(0)
        End If
        If e.KeyChar = "ª" Then
            e.KeyChar = Chr(0)
        End If
        If e.KeyChar = "º" Then
            e.KeyChar = Chr(0)
        End If
        If e.KeyChar = "&" Then
            e.KeyChar = Chr(0)
        End If
        ' In the user box, Enter only moves the focus to the password box; it does not submit.
        If Asc(e.KeyChar) = 13 Then
            e.KeyChar = Chr(0)
            Me.Text_Psw.Focus()
        End If
    End Sub

    ''' <summary>
    ''' The handler runs on every visibility change, so each time the dialog is shown again the
    ''' cursor returns to the user box.
    ''' </summary>
    Private Sub Entrada2_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.VisibleChanged
        Me.Text_Usr.Focus()
    End Sub

End Class
