' A form that signs a user in against the cloud web service and then changes that user's name,
' password and e-mail, and whether a password is asked at start-up. Loading centres the form,
' shows the demo label, fetches the e-mail for Usr_Conectado, shows the logo if the file exists
' and fills the SI/NO choice. Button2 checks the typed credentials with Confirma_Acceso and stores
' them in Usr_Conectado and Psw_Conectado, and Button1 later sends them as the user to modify.
' Button1 accepts only the green colours that the password TextChanged handler gives PictureBox2,
' so that colour is state the two share. After a successful change it writes records 2 and 3 of
' Msg.Msg and ends the process.
Imports System.IO

Public Class Cambio_Claves

#Region "Al CERRAR la aplicacion"
    ''' <summary>
    ''' End stops the whole process when this form closes, so no other open form keeps the
    ''' application running.
    ''' </summary>
    Private Sub Cambio_Claves_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        End
    End Sub
#End Region

#Region "Iniciar la aplicacion automáticamente"
    Private Sub Cambio_Claves_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Dim f As Drawing.Rectangle

        f = Screen.PrimaryScreen.WorkingArea
        ' Centres the form on the primary screen's working area; the divisions give Doubles that
        ' are rounded to whole pixels. With a 1920x1040 area and a 400x300 form the location is
        ' (760, 370).
        Me.Location = New Point((f.Width / 2) - (Me.Width / 2), (Screen.PrimaryScreen.WorkingArea.Height / 2) - (Me.Height / 2))

        'SI ES DEMO LE PONGO ABAJO EN GRANDE CON LETRAS DE COLORES EL TEXTO de que ES DEMO
        If ES_DEMO = True Then
            Label_DEMO.Visible = True
        Else
            Label_DEMO.Visible = False
        End If

        'PERMITE CAMBIAR EL USUARIO y la CLAVE EN CUALQUIER MOMENTO
        Dim wsPedidos As New Servicio_Acceso_LorleTor.Service1_Lorletor
        Dim Clave_a_Enviar As String
        ' The service key is derived from PEDIDO_NUMERO and its Clave_OJO; every web-service call
        ' in this form sends a key built the same way.
        Clave_a_Enviar = Calcula_Nueva_Clave_OJO_Segurity_Online(PEDIDO_NUMERO, Clave_OJO(PEDIDO_NUMERO))
        ' If the lookup throws, the assignment is skipped and the e-mail box keeps its designer
        ' text; On Error GoTo 0 then restores normal error handling for the rest of the load.
        On Error Resume Next
        TextBox_Email.Text = wsPedidos.Recupera_Correo_Usuario(PEDIDO_NUMERO, Clave_a_Enviar, Usr_Conectado)
        On Error GoTo 0

        'PONER LOS DATOS DE LA EMPRESA
        If File.Exists("C:\LorleTorCloud\LOGOTIPO.JPG") = True Then
            PictureBox1.Width = 180
            PictureBox1.Height = 90
            ' The logo is copied into a new Bitmap before the decoded Image is disposed, so the
            ' picture box no longer depends on the stream and the stream can be closed right
            ' after.
            Dim fsLogo As New FileStream("C:\LorleTorCloud\LOGOTIPO.JPG", FileMode.Open, FileAccess.Read)

            Using Imagen_Leida As Image = Image.FromStream(fsLogo)
                PictureBox1.Image = New Bitmap(Imagen_Leida)
            End Using
            fsLogo.Close()

            PictureBox1.BorderStyle = BorderStyle.FixedSingle
            PictureBox1.Top = 42
            'FIN DE PONER LA IMAGEN DEL CLIENTE
        End If

        ' Index 0 is "SI" and index 1 is "NO"; Button1 sends only the first letter, "S" or "N",
        ' and Button2 picks the index from the server's reply.
        ComboBox_PedirClave.Items.Clear()
        ComboBox_PedirClave.Items.Add("SI")
        ComboBox_PedirClave.Items.Add("NO")
        ComboBox_PedirClave.SelectedIndex = 0

    End Sub
#End Region

    ''' <summary>
    ''' Saves a new user name and password. Checks run in order: both fields non-blank, user name at
    ''' least 5 characters after trimming, strength colour green, then the e-mail prompt. Only after
    ''' all of them pass does it call the service.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If Trim(Text_UsrNew.Text) = "" Or Trim(Text_PswNew.Text) = "" Then
            MsgBox("Ponga un Usuario y Clave para acceder al Servidor Cloud", MsgBoxStyle.Information, "Falta Usuario o Clave")
            Exit Sub
        Else

            If Len(Trim(Text_UsrNew.Text)) < 5 Then
                MsgBox("El Nombre del usuario tiene que contener al menos 5 caracteres", MsgBoxStyle.Information, "Falta Usuario o Clave")
                Exit Sub
            End If
        End If

        ' Only Text_PswNew_TextChanged sets these colours, and only for 8 or more characters with
        ' a digit and an ASCII letter. "abcd1234" gives Green, "Abcd1234" gives GreenYellow, and
        ' "abcdefgh" stays Orange and is refused here.
        If PictureBox2.BackColor = Color.GreenYellow Or PictureBox2.BackColor = Color.Green Then
            'contiene letras y números 
        Else
            MsgBox("La clave no es correcta, asegurese de que contiene al menos un numero y una letra y un tamaño mínimo de 8 caracteres", MsgBoxStyle.Information, "Clave Incorrecta")
            Exit Sub
        End If

        'Preguntar el eMail
        Dim ResMsgBOX As Integer
        ' The e-mail check is skipped when Demo_Internet is True. A blank address or one without
        ' "@" only asks for confirmation, and answering Yes goes on without a valid e-mail.
        If Demo_Internet = False Then
            If Trim(Me.TextBox_Email.Text) = "" Or InStr(Me.TextBox_Email.Text, "@") = 0 Then
                ResMsgBOX = MsgBox("Ponga un eMail válido, ya que será imprescidible para recuperar su contraseña si la olvida." + Chr(13) + "¿desea continuar sin poner un correo para que se le pueda enviar la clave?", MsgBoxStyle.Information + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Falta el eMail del usuario")
                ' No is the default button, so Enter cancels the change.
                If ResMsgBOX = MsgBoxResult.No Then
                    Exit Sub
                End If
            End If
        End If


        Dim Pedido As String
        Dim Clave_OJO_Pedido As String
        Dim NuevoUsuario As String
        Dim NuevaClave As String
        Dim wsPedidos As New Servicio_Acceso_LorleTor.Service1_Lorletor
        Dim Res As String
        Dim UsuarioConectadoAModificar As String
        Dim ClaveConectadoAModificar As String
        Pedido = ""
        Clave_OJO_Pedido = ""
        NuevoUsuario = ""
        NuevaClave = ""
        ClaveConectadoAModificar = ""
        UsuarioConectadoAModificar = ""
        Pedido = PEDIDO_NUMERO
        Clave_OJO_Pedido = Calcula_Nueva_Clave_OJO_Segurity_Online(PEDIDO_NUMERO, Clave_OJO(PEDIDO_NUMERO))
        UsuarioConectadoAModificar = Usr_Conectado
        ClaveConectadoAModificar = Psw_Conectado
        NuevoUsuario = Text_UsrNew.Text
        NuevaClave = Text_PswNew.Text

        If Usr_Conectado = Nothing Then
            Usr_Conectado = ""
        End If
        If Psw_Conectado = Nothing Then
            Psw_Conectado = ""
        End If

        ' When nobody has signed in through Button2, the order itself acts as the current user:
        ' PEDIDO_NUMERO and its Clave_OJO. A VB string = treats Nothing as equal to "", so the
        ' copies taken before the normalisation above still match here.
        If UsuarioConectadoAModificar = "" And ClaveConectadoAModificar = "" Then
            UsuarioConectadoAModificar = PEDIDO_NUMERO
            ClaveConectadoAModificar = Clave_OJO(PEDIDO_NUMERO)
        End If

        ' Only the "USUARIO Y CLAVE REPETIDA" reply stops the change here. Any other reply goes on
        ' to Modifica_Obligatorio_Clave, which identifies the user by the new name and password
        ' and sends "S" or "N" from the combo box.
        Res = wsPedidos.Modifica_Clave_Acceso(Pedido, Clave_OJO_Pedido, UsuarioConectadoAModificar, ClaveConectadoAModificar, NuevoUsuario, NuevaClave)

        If Res = "USUARIO Y CLAVE REPETIDA" Then
            MsgBox("Modifique la Clave, la clave que ha introducido no se considera segura", MsgBoxStyle.Information, "Clave  Incorrecta")
            Exit Sub
        End If

        'LA MODIFICACION DE LA CONTRASEÑA HA SIDO OK
        'PREGUNTA SI QUIERE QUE PIDA USUARIO Y CLAVE SIEMPRE QUE ENTRE
        Res = wsPedidos.Modifica_Obligatorio_Clave(Pedido, Clave_OJO_Pedido, NuevoUsuario, NuevaClave, Mid(ComboBox_PedirClave.Text, 1, 1))

        ' Three replies close the form and end the process, a repeated key clears the new
        ' password, and a reply beginning with "OK" completes the change. Any other reply leaves
        ' the form open without a message.
        Select Case Res
            Case "ERROR CLAVE"
                MsgBox("La Calve de Acceso al Servicio NO ES CORRECTA", MsgBoxStyle.Information, "CLAVE ACCESO SERVICIO INCORRECTA")
                Me.Close()
                End
            Case "CLIENTE NO EXISTE EN CLOUD"
                MsgBox("El Cliente de CLOUD NO EXSTE, consulte con su proveedor", MsgBoxStyle.Information, "Cliente NO existe")
                Me.Close()
                End
            Case "BAJA"
                MsgBox("El Cliente HA CAUSADO BAJA", MsgBoxStyle.Information, "Cliente de BAJA")
                Me.Close()
                End
            Case "USUARIO Y CLAVE REPETIDA"
                MsgBox("La Clave para este Usuario no es SEGURA, por favor modifique la clave", MsgBoxStyle.Information, "CLAVE NO SEGURA")
                Text_PswNew.Text = ""
                Exit Sub
            Case Else
                If Mid(Res, 1, 2) = "OK" Then
                    MsgBox("La modificación se ha realizado con EXITO vuelva a entrar en la aplicacion con el nuevo Usuario y Clave", MsgBoxStyle.Information, "O.K.")
                    ' From here on the stored credentials are the new ones. The e-mail update that
                    ' follows sends the new user and password, and its reply is not examined.
                    Usr_Conectado = Trim(Text_UsrNew.Text)
                    Psw_Conectado = Trim(Text_PswNew.Text)
                    'ACTUALIZA TAMBIEN  EL email DEL USUARIO
                    Res = wsPedidos.Modifica_Correo_Usuario(Pedido, Clave_OJO_Pedido, NuevoUsuario, NuevaClave, Me.TextBox_Email.Text)

                    'CIERRA EL TUNEL
                    Dim File1 As Integer
                    ' FreeFile only returns an unused file number; closing it before opening has
                    ' no effect on any open file.
                    File1 = FreeFile()
                    Dim Obj_Msg As Variables_Globales.Estructura_Msg
                    FileClose(File1)

                    Try
                        ' Random mode with a record length of Len(Obj_Msg) makes each record a
                        ' fixed-size Estructura_Msg slot, and record numbers count from 1.
                        FileOpen(File1, DIRECTORIO_LOCAL + "\" + "Msg" + "\" + "Msg.Msg", OpenMode.Random, OpenAccess.ReadWrite, OpenShare.Shared, Len(Obj_Msg))
                        ' Record 2 says whether the password is asked, as now set. Record 3 is
                        ' read first so its other fields are written back unchanged. Only
                        ' Mensaje is replaced, padded to 100 characters.
                        Obj_Msg.Mensaje = Mid(ComboBox_PedirClave.Text, 1, 1).PadRight(100, " "c)
                        ' Record 2 is written without being read first, so its other fields take
                        ' the values of the freshly declared structure.
                        FilePut(File1, Obj_Msg, 2)
                        FileGet(File1, Obj_Msg, 3)
                        Obj_Msg.Mensaje = "TUNELCERRADO".PadRight(100, " "c)
                        FilePut(File1, Obj_Msg, 3)
                        FileClose(File1)
                    Catch ex As Exception
                        FileClose(File1)
                    End Try
                    FileClose(File1)

                    End
                End If
        End Select
    End Sub

#Region "Validaciones del TEXT"
    ''' <summary>
    ''' Each listed punctuation or symbol key has its character replaced with Chr(0), so it is not
    ''' typed into the new password. The filter acts only on key presses.
    ''' </summary>
    Private Sub Text_PswNew_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Text_PswNew.KeyPress
        If (e.KeyChar = ".") Then
            e.KeyChar = Chr(0)
        End If
        If (e.KeyChar = ",") Then
            e.KeyChar = Chr(0)
        End If

        If (e.KeyChar = ";") Then
            e.KeyChar = Chr(0)
        End If

        If (e.KeyChar = ":") Then
            e.KeyChar = Chr(0)
        End If
        If (e.KeyChar = "/") Then
            e.KeyChar = Chr(0)
        End If
        If (e.KeyChar = "\") Then
            e.KeyChar = Chr(0)
        End If
        If (e.KeyChar = "@") Then
            e.KeyChar = Chr(0)
        End If
        If (e.KeyChar = "#") Then
            e.KeyChar = Chr(0)
        End If
        If (e.KeyChar = "*") Then
            e.KeyChar = Chr(0)
        End If
        If (e.KeyChar = "-") Then
            e.KeyChar = Chr(0)
        End If
        If (e.KeyChar = "+") Then
            e.KeyChar = Chr(0)
        End If
        If (e.KeyChar = "_") Then
            e.KeyChar = Chr(0)
        End If
        If (e.KeyChar = "<") Then
            e.KeyChar = Chr(0)
        End If
        If (e.KeyChar = ">") Then
            e.KeyChar = Chr(0)
        End If
        If (e.KeyChar = "!") Then
            e.KeyChar = Chr(0)
        End If
        If (e.KeyChar = "(") Then
            e.KeyChar = Chr(0)
        End If
        If (e.KeyChar = ")") Then
            e.KeyChar = Chr(0)
        End If
        If (e.KeyChar = "=") Then
            e.KeyChar = Chr(0)
        End If
        If (e.KeyChar = "?") Then
            e.KeyChar = Chr(0)
        End If

        If (e.KeyChar = "¿") Then
            e.KeyChar = Chr(0)
        End If

        If (e.KeyChar = "¡") Then
            e.KeyChar = Chr(0)
        End If

        If (e.KeyChar = "|") Then
            e.KeyChar = Chr(0)
        End If
        If (e.KeyChar = "ª") Then
            e.KeyChar = Chr(0)
        End If
        If (e.KeyChar = "º") Then
            e.KeyChar = Chr(0)
        End If
        If (e.KeyChar = "&") Then
            e.KeyChar = Chr(0)
        End If
    End Sub

#End Region

#Region "Validacion de la clave"
    ''' <summary>
    ''' Draws the strength bar. Under 5 characters it is Red and under 8 it is OrangeRed. At 8 or
    ''' more it is Orange, Green with a digit and one letter case, and GreenYellow with a digit and
    ''' both cases. Without a digit it stays Orange.
    ''' </summary>
    Private Sub Text_PswNew_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Text_PswNew.TextChanged
        Dim Cadena As String
        Dim Unidad As Integer
        Dim Ancho As Integer
        Dim I, Long_Cadena As Integer
        Dim ContieneNumeros, ContieneMaysculas, ContieneMinusculas As Boolean
        ContieneMaysculas = False
        ContieneMinusculas = False
        ContieneNumeros = False

        Cadena = Text_PswNew.Text
        Ancho = Text_PswNew.Width
        ' The bar grows by an eighth of the text box width per character, so at 8 characters it
        ' fills the box. With a 160-pixel box each character adds 20 pixels.
        Unidad = Int(Ancho / 8)

        ' Blank text leaves the bar's colour and width as they were.
        If Trim(Cadena) = "" Then
            Exit Sub
        End If

        Long_Cadena = Len(Cadena)
        If Long_Cadena < 5 Then
            PictureBox2.BackColor = Color.Red
            GoTo LABEL_FIN
        End If
        If Long_Cadena < 8 Then
            PictureBox2.BackColor = Color.OrangeRed
            GoTo LABEL_FIN
        End If

        PictureBox2.BackColor = Color.Orange
        For I = 1 To Len(Cadena)
            ' Only ASCII codes are counted: 48-57 for digits, 65-90 for capitals and 97-122 for
            ' lower case. Letters such as ñ or accented vowels count as neither case.
            If Asc(Mid(Cadena, I, 1)) > 47 And (Asc(Mid(Cadena, I, 1))) < 58 Then
                ContieneNumeros = True
            End If
            If Asc(Mid(Cadena, I, 1)) > 64 And (Asc(Mid(Cadena, I, 1))) < 91 Then
                ContieneMaysculas = True
            End If

            If Asc(Mid(Cadena, I, 1)) > 96 And (Asc(Mid(Cadena, I, 1))) < 123 Then
                ContieneMinusculas = True
            End If

        Next
        If ContieneNumeros = False Then
        Else
            If ContieneMaysculas = True And ContieneMinusculas = True Then
                PictureBox2.BackColor = Color.GreenYellow
            Else
                If ContieneMaysculas = True Then
                    PictureBox2.BackColor = Color.Green
                End If
                If ContieneMinusculas = True Then
                    PictureBox2.BackColor = Color.Green
                End If
            End If

        End If

LABEL_FIN:

        PictureBox2.Width() = Len(Text_PswNew.Text()) * Unidad

        ' Once the text is longer than 8 characters, the width is capped at the text box width.
        If PictureBox2.Width > Text_PswNew.Width Then
            PictureBox2.Width() = Text_PswNew.Width
        End If

        PictureBox2.Visible = True

    End Sub

#End Region

#Region "Validaciones para el texboc"
    ''' <summary>
    ''' The new user name blocks the same set of keys as the new password, by the same Chr(0)
    ''' replacement.
    ''' </summary>
    Private Sub Text_UsrNew_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Text_UsrNew.KeyPress
        If (e.KeyChar = ".") Then
            e.KeyChar = Chr(0)
        End If
        If (e.KeyChar = ",") Then
            e.KeyChar = Chr(0)
        End If

        If (e.KeyChar = ";") Then
            e.KeyChar = Chr(0)
        End If

        If (e.KeyChar = ":") Then
            e.KeyChar = Chr(0)
        End If
        If (e.KeyChar = "/") Then
            e.KeyChar = Chr(0)
        End If
        If (e.KeyChar = "\") Then
            e.KeyChar = Chr(0)
        End If
        If (e.KeyChar = "@") Then
            e.KeyChar = Chr(0)
        End If
        If (e.KeyChar = "#") Then
            e.KeyChar = Chr(0)
        End If
        If (e.KeyChar = "*") Then
            e.KeyChar = Chr(0)
        End If
        If (e.KeyChar = "-") Then
            e.KeyChar = Chr(0)
        End If
        If (e.KeyChar = "+") Then
            e.KeyChar = Chr(0)
        End If
        If (e.KeyChar = "_") Then
            e.KeyChar = Chr(0)
        End If
        If (e.KeyChar = "<") Then
            e.KeyChar = Chr(0)
        End If
        If (e.KeyChar = ">") Then
            e.KeyChar = Chr(0)
        End If
        If (e.KeyChar = "!") Then
            e.KeyChar = Chr(0)
        End If
        If (e.KeyChar = "(") Then
            e.KeyChar = Chr(0)
        End If
        If (e.KeyChar = ")") Then
            e.KeyChar = Chr(0)
        End If
        If (e.KeyChar = "=") Then
            e.KeyChar = Chr(0)
        End If
        If (e.KeyChar = "?") Then
            e.KeyChar = Chr(0)
        End If

        If (e.KeyChar = "¿") Then
            e.KeyChar = Chr(0)
        End If

        If (e.KeyChar = "¡") Then
            e.KeyChar = Chr(0)
        End If

        If (e.KeyChar = "|") Then
            e.KeyChar = Chr(0)
        End If
        If (e.KeyChar = "ª") Then
            e.KeyChar = Chr(0)
        End If
        If (e.KeyChar = "º") Then
            e.KeyChar = Chr(0)
        End If
        If (e.KeyChar = "&") Then
            e.KeyChar = Chr(0)
        End If
    End Sub

#End Region

#Region "Acceder"
    Private Sub Text_Usr_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Text_Usr.KeyPress
        ' Keys.Enter has the value 13, the carriage-return character a text box receives for
        ' Enter. Enter moves focus between the two sign-in boxes and does not submit.
        If Asc(e.KeyChar) = Keys.Enter Then
            Text_Psw.Focus()
        End If
    End Sub

    Private Sub Text_Psw_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Text_Psw.KeyPress
        If Asc(e.KeyChar) = Keys.Enter Then
            Text_Usr.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Signs in. If either field is blank it returns without a message; otherwise it checks the
    ''' typed user and password with Confirma_Acceso before any change can use them.
    ''' </summary>
    Private Sub Button2_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim HayError As Boolean = False
        If Trim(Text_Psw.Text) = "" Or Trim(Text_Usr.Text) = "" Then
            Exit Sub
        End If

        'Ofuscacion de la clave para avisar al servidor que consulte o que verifique los datos
        Dim Pedido As String
        Dim Clave_OJO_Pedido As String
        Dim Res As String
        Dim User As String
        Dim Psw As String
        Dim wsPedidos As New Servicio_Acceso_LorleTor.Service1_Lorletor

        Pedido = PEDIDO_NUMERO
        Clave_OJO_Pedido = Calcula_Nueva_Clave_OJO_Segurity_Online(PEDIDO_NUMERO, Clave_OJO(PEDIDO_NUMERO))

        User = Text_Usr.Text
        Psw = Text_Psw.Text

        Res = wsPedidos.Confirma_Acceso(Pedido, Clave_OJO_Pedido, User, Psw)

        Select Case Res
            Case "ERROR CLAVE"
                MsgBox("Error en la Clave de Acceso al Servicio, consulte con el departamento técnico", MsgBoxStyle.Information, Res)
                Text_Usr.Text = ""
                Text_Psw.Text = ""
                Exit Sub
            Case "CLIENTE NO EXISTE EN CLOUD"
                MsgBox("El Cliente no existe en la BD del Cloud, consulte con el departamento técnico", MsgBoxStyle.Information, Res)
                Text_Usr.Text = ""
                Text_Psw.Text = ""
                Exit Sub
            Case "BAJA"
                MsgBox("El Cliente está de BAJA en el Servidor Cloud, consulte con el departamento Comercial", MsgBoxStyle.Information, Res)
                Text_Usr.Text = ""
                Text_Psw.Text = ""
                Exit Sub
            Case "EL USUARIO NO EXISTE"
                MsgBox("Nombre o Clave erronea.", MsgBoxStyle.Information, Res)
                Text_Usr.Text = ""
                Text_Psw.Text = ""
                Exit Sub
            Case Else
                ' A reply starting with "SU" marks a supervisor and one starting with "OK" an
                ' ordinary user. Characters 3 to 10 must equal PEDIDO_NUMERO. Replies starting
                ' with anything else do nothing.
                If Mid(Res, 1, 2) = "OK" Or Mid(Res, 1, 2) = "SU" Then
                    If PEDIDO_NUMERO = Mid(Res, 3, 8) Then
                        Es_Supervisor = (Mid(Res, 1, 2) = "SU")
                        Res = wsPedidos.Revisa_Obligatorio_Clave(Pedido, Clave_OJO_Pedido, User, Psw)
                        ' "S" = "ES OBLIGATORIO" "N"="NO ES OBLIGATORIO"
                        If Res = "N" Then
                            ComboBox_PedirClave.SelectedIndex = 1
                        Else
                            ComboBox_PedirClave.SelectedIndex = 0
                        End If
                        ' The signed-in user is kept as the one whose key a change replaces,
                        ' with the e-mail kept for that user.
                        Usr_Conectado = User
                        Psw_Conectado = Psw
                        ' Unlike the same lookup during loading, this call is not guarded by On
                        ' Error. Hiding Panel1 comes only after the lookup returns.
                        TextBox_Email.Text = wsPedidos.Recupera_Correo_Usuario(Pedido, Clave_OJO_Pedido, Usr_Conectado)
                        Panel1.Visible = False
                    Else
                        MsgBox("Se esta intentando acceder a un BD de un Cliente distinto al de la Licencia: " & PEDIDO_NUMERO, MsgBoxStyle.Information, Res)
                        Text_Usr.Text = ""
                        Text_Psw.Text = ""
                        Exit Sub
                    End If

                End If
        End Select
    End Sub
#End Region

End Class
