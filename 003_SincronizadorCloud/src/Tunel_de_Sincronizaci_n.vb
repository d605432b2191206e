' Runs a hidden synchronisation agent window that lives in the tray: on load it is moved
' off-screen, shows a tray icon whose context menu exposes supervisor-only items, picks a cloud or
' local server image and loads an optional logo file. Timer1 fires once to run
' Chequea_Nuevos_Ficheros_SubAgentesNN2, then enables Timer2 and hides the form. Closing depends
' on the shared flag Variables_Globales.Ventana_Abierta: while it is True a close only hides the
' window; otherwise the data folders are marked read-only and hidden, and FormClosed reports the
' disconnection to the web service before ending the process.
Imports System.IO

Partial Public Class Tunel_de_Sincronización
    Inherits System.Windows.Forms.Form

    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents ListBox2 As System.Windows.Forms.ListBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Picture_Led As System.Windows.Forms.PictureBox
    Friend WithEvents Pict_LedVerde As System.Windows.Forms.PictureBox
    Friend WithEvents Pict_LedAmarillo As System.Windows.Forms.PictureBox
    Friend WithEvents Pict_LedGris As System.Windows.Forms.PictureBox
    Friend WithEvents ListBox3 As System.Windows.Forms.ListBox
    Friend WithEvents NotifyIcon1 As System.Windows.Forms.NotifyIcon
    Friend WithEvents Picture_Server As System.Windows.Forms.PictureBox
    Friend WithEvents PictureServerCloud As System.Windows.Forms.PictureBox
    Friend WithEvents PictureServerLocal As System.Windows.Forms.PictureBox
    Friend WithEvents Permisos As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CargaLogotipo As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VisorServidorCloud As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label_DEMO As System.Windows.Forms.Label

    ''' <summary>
    ''' Reports the logout for the global order number, sending a key that
    ''' Calcula_Nueva_Clave_OJO_Segurity_Online derives from that number and from Clave_OJO of it,
    ''' plus the connected user and password. End then terminates the whole application at once, so
    ''' no other form or cleanup code runs after this handler.
    ''' </summary>
    Private Sub Tunel_de_Sincronización_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed

        Dim Resultado As String
        Dim Clave_Acceso_OJO_Fill As String
        Dim Pedido_Number_Fill As String
        Dim Cualif_Fill As String


        ' A new service proxy is created on each close, and the call is synchronous, so the
        ' process stays alive until Pone_Desconectado returns or throws.
        Dim WSAgent As New Servicios_Acceso_WebCloud.Service1

        Pedido_Number_Fill = Variables_Globales.PEDIDO_NUMERO
        Clave_Acceso_OJO_Fill = Funciones_Globales.Calcula_Nueva_Clave_OJO_Segurity_Online(Variables_Globales.PEDIDO_NUMERO, Funciones_Globales.Clave_OJO(Variables_Globales.PEDIDO_NUMERO))
        Cualif_Fill = Variables_Globales.Usr_Conectado

        Resultado = WSAgent.Pone_Desconectado(Pedido_Number_Fill,
                                              Clave_Acceso_OJO_Fill,
                                              Cualif_Fill,
                                              Variables_Globales.Psw_Conectado)
        'MATAMOS E PROCESO, PARA PERMITIR PODER SALIR E ENTRAR DE NUEVO EN EL AGENTE EN EL MISMO PUESTO

        End

    End Sub


    ''' <summary>
    ''' The first close while Ventana_Abierta is True is cancelled and only hides the form; because
    ''' the flag is reset to False here, the next close request takes the Else branch and really
    ''' closes.
    ''' </summary>
    Private Sub Tunel_de_Sincronización_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        Dim Directorio As IO.DirectoryInfo

        If Variables_Globales.Ventana_Abierta = True Then
            e.Cancel = True
            Variables_Globales.Ventana_Abierta = False
            Me.Hide()
        Else
            'RESTABLECEMOS LOS PERMISOS DE LECTURA SOLO PARA MAXIMA SEGURIDAD
            If My.Computer.FileSystem.DirectoryExists("C:\AgentRed_Cloud\Data") Then
                'ASIGNACION DE PERMISOS LECTURA
                Directorio = My.Computer.FileSystem.GetDirectoryInfo("C:\AgentRed_Cloud\Data")
                ' Assigning Attributes replaces the whole attribute set, so the folder ends up
                ' with exactly ReadOnly and Hidden; folders that do not exist are simply skipped,
                ' as are the four below.
                Directorio.Attributes = FileAttributes.ReadOnly Or FileAttributes.Hidden
            End If
            If My.Computer.FileSystem.DirectoryExists("C:\AgentRed_Cloud\Otros") Then
                'ASIGNACION DE PERMISOS LECTURA
                Directorio = My.Computer.FileSystem.GetDirectoryInfo("C:\AgentRed_Cloud\Otros")
                Directorio.Attributes = FileAttributes.ReadOnly Or FileAttributes.Hidden
            End If
            If My.Computer.FileSystem.DirectoryExists("C:\AgentRed_Cloud\Cartas") Then
                'ASIGNACION DE PERMISOS LECTURA
                Directorio = My.Computer.FileSystem.GetDirectoryInfo("C:\AgentRed_Cloud\Cartas")
                Directorio.Attributes = FileAttributes.ReadOnly Or FileAttributes.Hidden
            End If
            If My.Computer.FileSystem.DirectoryExists("C:\AgentRed_Cloud\Documentos") Then
                'ASIGNACION DE PERMISOS LECTURA
                Directorio = My.Computer.FileSystem.GetDirectoryInfo("C:\AgentRed_Cloud\Documentos")
                Directorio.Attributes = FileAttributes.ReadOnly Or FileAttributes.Hidden
            End If
            If My.Computer.FileSystem.DirectoryExists("C:\AgentRed_Cloud\Registro") Then
                'ASIGNACION DE PERMISOS LECTURA
                Directorio = My.Computer.FileSystem.GetDirectoryInfo("C:\AgentRed_Cloud\Registro")
                Directorio.Attributes = FileAttributes.ReadOnly Or FileAttributes.Hidden
            End If
        End If
    End Sub


    Private Sub Tunel_de_Sincronización_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim coord As Point

        ' A Y coordinate of -15000 puts the window far above any screen, so it can load without
        ' ever being seen; the tray icon is the visible handle instead.
        coord = New Point(0, -15000)

        MyBase.Location = coord

        If ES_DEMO = True Then
            Label_DEMO.Visible = True
        Else
            Label_DEMO.Visible = False
        End If

        'COLOCAMOS UN ICONO EN EL TRAY PARA CONTROLAR QUE NO ES VISIBLE POR DEBAJO DEL RELOJ DEL DESKTOP WINDOWS
        With NotifyIcon1
            .Icon = NotifyIcon1.Icon
            ' Right-clicking the tray icon opens ContextMenuStrip1, whose supervisor items are
            ' shown or hidden just below.
            .ContextMenuStrip = ContextMenuStrip1
            .Text = Application.ProductName
            .Visible = True
        End With

        'HABILITAMOS O NO LOS PERMISOS DE CARGA DE LOGOTIPO, ASI COMO DEL VISOR CLOUD DESDE EL MENU CONTEXTUAL EN FUNCION DE SI SOMOS O NO UN CLIENTE CLOUD
        'SEGUN SI EL CLIENTE DESEA UN SERVIDOR DEDICADO PROPIO
        If Es_Un_Servidor_Cloud = True Then
            Picture_Server.Image = PictureServerCloud.Image
        Else
            Picture_Server.Image = PictureServerLocal.Image
        End If
        If Es_Supervisor = True Then
            ' Items are found by their Name string, so these literals must match the Name of each
            ' menu item; an unmatched name yields Nothing and setting Visible would throw.
            ContextMenuStrip1.Items("Permisos").Visible = True
            ContextMenuStrip1.Items("CargaLogotipo").Visible = True
            ContextMenuStrip1.Items("VisorServidorCloud").Visible = True
        Else
            ContextMenuStrip1.Items("Permisos").Visible = False
            ContextMenuStrip1.Items("CargaLogotipo").Visible = False
            ContextMenuStrip1.Items("VisorServidorCloud").Visible = False
        End If

        ' The title shows the connected user, which is useful when several agents run on one
        ' machine.
        Me.Text = "Tunel Agent Cloud  ( Usuario : " & Usr_Conectado & " )  Versión : V.1.115"

        If File.Exists("C:\AgentRed_Cloud\LOGOTIPO.DAT") = True Then
            Dim fichImage As New FileStream("C:\AgentRed_Cloud\LOGOTIPO.DAT", FileMode.Open, FileAccess.Read)
            ' GDI+ needs the source stream open for the life of an image read from it, so the
            ' decoded image is copied into a new Bitmap and then disposed, letting the file stream
            ' be closed safely afterwards.
            Using Imagen_Leida As Image = Bitmap.FromStream(fichImage)
                Me.PictureBox1.Image = New Bitmap(Imagen_Leida)
            End Using
            fichImage.Close()
            ' When a logo is present, its box gets a border and is moved to Top 30 with Height 42.
            PictureBox1.BorderStyle = BorderStyle.FixedSingle
            PictureBox1.Top = 30
            PictureBox1.Height = 42
        End If
    End Sub

    ''' <summary>
    ''' The check runs once at startup; Timer1 then disables itself and Timer2 takes over, and the
    ''' form is hidden again in case it became visible.
    ''' </summary>
    Private Sub Timer1_Tick(sender As System.Object, e As System.EventArgs) Handles Timer1.Tick

        Chequea_Nuevos_Ficheros_SubAgentesNN2()


        Timer2.Enabled = True
        Timer1.Enabled = False

        Me.Hide()

    End Sub

End Class
