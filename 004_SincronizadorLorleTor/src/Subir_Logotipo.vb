Option Explicit On
Imports System.IO
Imports Rebex
Imports Rebex.Net
''' <summary>
''' Form that takes an image file dropped on PictureBox1, keeps a local copy, uploads it by FTP into
''' the folder named after PEDIDO_NUMERO, and can also delete that logo locally and remotely;
''' Button1 and Panel1 carry a login step checked against a web service.
''' </summary>
Public Class Subir_Logotipo
    ''' <summary>
    ''' Only the file name of the last dropped file, with no directory; the drop handler sets it,
    ''' and Subir_Logotipo_por_FTP uses it, so it must be set before the upload runs.
    ''' </summary>
    Public Nombre_Fichero_Logotipo As String 
    ''' <summary>
    ''' Byte length of the file being uploaded; it is set before PutFile so that
    ''' client_TransferProgress can turn transferred bytes into a percentage.
    ''' </summary>
    Public Tamaño_Fichero As Double


    Private Sub Subir_Logotipo_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        PictureBox1.AllowDrop = True

        'CALCULANDO POSICION-------------------------------------
        Dim posicion As Point
        ' Centres the form on the primary working area, e.g. width 1920 and form width 400 give X
        ' = 1920/2 - 400/2 = 760.
        posicion.X = (Screen.PrimaryScreen.WorkingArea.Width / 2) - (Me.Width / 2)
        posicion.Y = (Screen.PrimaryScreen.WorkingArea.Height / 2) - (Me.Height / 2)
        Me.Location = posicion
    End Sub

    Private Sub PictureBox1_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles PictureBox1.DragDrop
        Dim fichero As Image
        Dim ficheros() As String
        Dim Index As Integer
        Dim Long_Nombre_Fichero As Integer

        ' The "FileDrop" format gives an array of full paths; only the first element (Index 0) is
        ' used, so any other dropped files are ignored.
        ficheros = e.Data.GetData("FileDrop", False)

        If (ES_DEMO = True) Then
            Me.Label_DEMO.Visible = True
        Else
            Me.Label_DEMO.Visible = False
        End If

        Index = 0

        ' InStrRev returns the 1-based position of the last separator, e.g. "C:\img\logo.png"
        ' gives 7 and Mid from 8 yields "logo.png"; with no separator it returns 0 and Mid from 1
        ' keeps the whole string.
        Long_Nombre_Fichero = InStrRev(ficheros(Index), System.IO.Path.DirectorySeparatorChar)
        Nombre_Fichero_Logotipo = Mid(ficheros(Index), Long_Nombre_Fichero + 1, Len(ficheros(Index)))
        If System.IO.File.Exists("C:\LorleTorCloud\DatosLocales\" & Nombre_Fichero_Logotipo) Then System.IO.File.Delete("C:\LorleTorCloud\DatosLocales\" & Nombre_Fichero_Logotipo)

        FileSystem.FileCopy(ficheros(Index), "C:\LorleTorCloud\DatosLocales\" & Nombre_Fichero_Logotipo)
        ' The image is copied into a new Bitmap so the Using block can dispose the file-backed
        ' image, and the picture box does not keep the local file open.
        Using Imagen_Leida As Image = Image.FromFile("C:\LorleTorCloud\DatosLocales\" & Nombre_Fichero_Logotipo)
            fichero = New Bitmap(Imagen_Leida)
        End Using

        Me.PictureBox1.Image = fichero
        Me.Refresh()

        Me.ProgressBarControl1.Visible = True
        Me.Refresh()
        ' DoEvents lets the progress bar paint before the upload blocks the UI thread.
        System.Windows.Forms.Application.DoEvents() 

        ' The upload runs synchronously and handles its own FTP errors, so the copy to
        ' LOGOTIPO.JPG below happens whether or not the upload succeeded.
        Subir_Logotipo_por_FTP()
        FileSystem.FileCopy("C:\LorleTorCloud\DatosLocales\" & Nombre_Fichero_Logotipo, "C:\LorleTorCloud\LOGOTIPO.JPG")

        Me.PictureBox1.Cursor = Cursors.Default
        ' The form is hidden, not closed, so this instance and its fields stay alive.
        Me.Hide()
    End Sub


    Private Sub PictureBox1_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles PictureBox1.DragEnter
        ' The busy cursor set here is reset in the drop handler; only file drops get an effect,
        ' and anything else is refused.
        Me.PictureBox1.Cursor = Cursors.AppStarting
        If e.Data.GetDataPresent(DataFormats.FileDrop) Then
            e.Effect = DragDropEffects.All
        Else
            e.Effect = DragDropEffects.None
        End If

    End Sub

    Sub Subir_Logotipo_por_FTP()
        Dim Direccion_Ftp As String
        Dim Fichero_Local As String

        ' Permite que windows procese otros eventos
        System.Windows.Forms.Application.DoEvents()

        Me.ProgressBarControl1.Position = 0
        Me.ProgressBarControl1.Properties.Minimum = 0
        Me.ProgressBarControl1.Properties.Maximum = 100
        Me.ProgressBarControl1.Position = 0

        Dim ftp As New Ftp

        ' Disconnect is called on a new, unconnected instance before any connection is made.
        ftp.Disconnect()

        ' The timeout is in milliseconds, so 15000 is 15 seconds.
        ftp.Timeout = 15000

        Try

            ftp.Connect(DOMINIO_FTP)
            ftp.Login("usuario_ftp", "<FTP_PASSWORD>")

            ' Binary mode sends the image bytes unchanged, with no line-ending conversion.
            ftp.TransferType = FtpTransferType.Binary

            ' The progress handler divides by Tamaño_Fichero, which is assigned below before
            ' PutFile starts any transfer.
            AddHandler ftp.TransferProgress, AddressOf client_TransferProgress

            Fichero_Local = "C:\LorleTorCloud\DatosLocales\" & Nombre_Fichero_Logotipo
            ' The remote name is always LOGOTIPO.JPG, whatever the name or extension of the
            ' dropped file.
            Direccion_Ftp = "/" & PEDIDO_NUMERO & "/LOGOTIPO.JPG"

            Tamaño_Fichero = FileLen(Fichero_Local)

            ftp.PutFile(Fichero_Local, Direccion_Ftp)

        Catch ex As Rebex.Net.FtpException
            ftp.Abort()
            ftp.Disconnect()

        Catch ex As Rebex.Net.FtpBatchTransferException
            ftp.Abort()
            ftp.Disconnect()

        End Try

        ' This runs after both success and a caught error, so the session is disconnected either
        ' way.
        ftp.Disconnect()

    End Sub

    Sub client_TransferProgress(ByVal sender As Object, ByVal e As FtpTransferProgressEventArgs)
        'mostramos el progreso en un progressbar
        '*******************************************CARACOLA****************
        Me.ProgressBarControl1.Visible = True

        ' Percentage of bytes sent, e.g. 51200 of 204800 bytes gives 25.
        Me.ProgressBarControl1.Position = ((e.BytesTransferred / Tamaño_Fichero) * 100)
        Me.ProgressBarControl1.Refresh()

        System.Windows.Forms.Application.DoEvents()
        '*****************************************************************

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim Error_CheckBox_Supervisor As Boolean = False
        Dim resultadoEnCadena As String
        Dim PSW_Supervisor As String
        Dim USR_Cliente As String           'LIKE 'USUARIOS NO CLOUD-LORLETOR
        Dim PSW_Cliente As String

        ' Both fields must hold more than blanks before any check is made.
        If (Trim(Me.Text_Psw.Text) = "" Or Trim(Me.Text_Usr.Text) = "") Then
            Exit Sub
        End If

        Dim pedido As String

        '**********************************************************************************************************************
        'verificando el password de Supervisor

        If (Me.Text_Psw.Text = Clave_OJO(Text_Usr.Text)) Then

            Cambio_Claves.Show()
            Cambio_Claves.Text_Pedido.Text = Text_Usr.Text
            Cambio_Claves.Text_UsrOld.Text = Text_Usr.Text
            Cambio_Claves.Text_PswOld.Text = Text_Psw.Text
            Cambio_Claves.Text_UsrNew.Text = ""
            Cambio_Claves.Text_PswNew.Text = ""

            Me.Hide()

            Exit Sub

        End If
        '**********************************************************************************************************************
        'SUPERVISOR OK  Iniciar por primera vez el programa

        Dim Cliente As New Servicio_Acceso_LorleTor.Service1_Lorletor

        pedido = PEDIDO_NUMERO
        ' The supervisor key sent to the service comes from PEDIDO_NUMERO through Clave_OJO and
        ' Calcula_Nueva_Clave_OJO_Segurity_Online, not from anything typed.
        PSW_Supervisor = Calcula_Nueva_Clave_OJO_Segurity_Online(PEDIDO_NUMERO, Clave_OJO(PEDIDO_NUMERO))
        USR_Cliente = Text_Usr.Text
        PSW_Cliente = Text_Psw.Text

        resultadoEnCadena = Cliente.Confirma_Acceso(pedido, PSW_Supervisor, USR_Cliente, PSW_Cliente)

        ' The four fixed replies clear both fields; any other reply is read by its prefix.
        Select Case resultadoEnCadena
            Case "ERROR CLAVE"
                MsgBox("Error en la Clave de Acceso al Servicio, consulte con el departamento técnico", vbInformation, resultadoEnCadena)
                Me.Text_Usr.Text = ""
                Text_Psw.Text = ""
            Case "CLIENTE NO EXISTE EN CLOUD"
                MsgBox("El Cliente no existe en la BD del Cloud, consulte con el departamento técnico", vbInformation, resultadoEnCadena)
                Me.Text_Usr.Text = ""
                Text_Psw.Text = ""
            Case "BAJA"
                MsgBox("El Cliente está de BAJA en el Servidor Cloud, consulte con el departamento Comercial", vbInformation, resultadoEnCadena)
                Me.Text_Usr.Text = ""
                Text_Psw.Text = ""
            Case "EL USUARIO NO EXISTE"
                MsgBox("Nombre o Clave erronea.", vbInformation, resultadoEnCadena)
                Me.Text_Usr.Text = ""
                Text_Psw.Text = ""


            Case Else

                ' Replies are a two-letter prefix followed by an 8-character order, e.g.
                ' "SU12345678" with PEDIDO_NUMERO "12345678" sets the flag, while "OK12345678" is
                ' refused; a reply with any other prefix changes nothing and leaves the fields as
                ' typed.
                If ((Mid(resultadoEnCadena, 1, 2) = "OK") Or ((Mid(resultadoEnCadena, 1, 2) = "SU"))) Then
                    If (PEDIDO_NUMERO = Mid(resultadoEnCadena, 3, 8)) Then
                        If (Mid(resultadoEnCadena, 1, 2) = "SU") Then
                            Error_CheckBox_Supervisor = True
                        Else
                            MsgBox("Usted no está autorizado a acceder ", vbInformation, "NO AUTORIZADO")
                            Me.Text_Usr.Text = ""
                            Text_Psw.Text = ""
                        End If
                    Else
                        MsgBox("Se esta intentando acceder a un BD de un Cliente distinto al de la Licencia: " & PEDIDO_NUMERO, vbInformation, resultadoEnCadena)
                        Me.Text_Usr.Text = ""
                        Text_Psw.Text = ""
                    End If

                End If

        End Select

        ' Only an "SU" reply with a matching order sets the flag, so only that case reaches the
        ' line that hides Panel1.
        If Error_CheckBox_Supervisor = False Then
            Exit Sub
        End If

        Me.Panel1.Visible = False

    End Sub

    Private Sub Text_Usr_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Text_Usr.KeyPress
        ' Enter (code 13) is swallowed by setting KeyChar to Chr(0), and focus moves to the
        ' password box.
        If (Asc(e.KeyChar)) = 13 Then
            e.KeyChar = Chr(0)
            Me.Text_Psw.Focus()
        End If
    End Sub

    Private Sub Text_Psw_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Text_Psw.KeyPress
        If (Asc(e.KeyChar)) = 13 Then
            Me.Text_Psw.Focus()
            ' Enter in the password box submits by calling the button handler directly.
            Button1_Click(Button1, EventArgs.Empty)

        End If
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

        Dim pregunta As Integer
        ' vbDefaultButton2 makes "No" the default, so an Enter press does not delete.
        pregunta = CInt(MsgBox("¿Realmente desea eliminar el logotipo?", vbYesNo + vbQuestion + vbDefaultButton2, "Elimina Logotipo"))
        If pregunta <> vbYes Then
            Exit Sub
        End If
        ' The local LOGOTIPO.JPG is removed before the remote delete is tried, so a failed FTP
        ' call still leaves it deleted locally.
        If System.IO.File.Exists("C:\LorleTorCloud\LOGOTIPO.JPG") Then System.IO.File.Delete("C:\LorleTorCloud\LOGOTIPO.JPG")
        Eliminar_Logotipo_por_FTP()
        Me.Hide()

    End Sub
    ''' <summary>
    ''' Uses the same connect and login sequence as the upload, then deletes only
    ''' /PEDIDO_NUMERO/LOGOTIPO.JPG, non-recursively; FTP errors are swallowed in the same way.
    ''' </summary>
    Private Sub Eliminar_Logotipo_por_FTP()
        Dim Direccion_Ftp As String

        ' Permite que windows procese otros eventos 
        System.Windows.Forms.Application.DoEvents()

        Me.ProgressBarControl1.Position = 0
        Me.ProgressBarControl1.Properties.Minimum = 0
        Me.ProgressBarControl1.Properties.Maximum = 100
        Me.ProgressBarControl1.Position = 0

        Dim ftp As New Ftp

        ftp.Disconnect()

        ftp.Timeout = 15000

        Try

            ftp.Connect(DOMINIO_FTP)
            ftp.Login("usuario_ftp", "<FTP_PASSWORD>")

            Direccion_Ftp = "/" & PEDIDO_NUMERO & "/LOGOTIPO.JPG"
            ftp.Delete(Direccion_Ftp, Rebex.IO.TraversalMode.NonRecursive)


        Catch ex As Rebex.Net.FtpException
            ftp.Abort()
            ftp.Disconnect()

        Catch ex As Rebex.Net.FtpBatchTransferException
            ftp.Abort()
            ftp.Disconnect()

        End Try

        ftp.Disconnect()

    End Sub


End Class
