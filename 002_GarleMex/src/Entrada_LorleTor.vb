Imports System.IO

''' <summary>
''' Acts as a hidden startup gate that waits for a handshake through the shared file Msg\Msg.Msg
''' before opening the main menu. On load it kills surplus GarleMex processes, ensures the folders
''' and message file exist, writes a PETICION request into record 3, and may launch the synchronizer
''' when the timestamp in record 1 is stale. Timer1 then polls the same file. A fresh timestamp,
''' together with record 2 or record 3, decides when Acceder_al_Menu runs, while a stale timestamp
''' with TUNELCERRADO, or too many ticks, ends the program. Acceder_al_Menu loads licence and
''' server-domain values into shared variables before showing Menu_Principal.
''' </summary>
Public Class Entrada_LorleTor

    ''' <summary>
    ''' Tick counter for Timer1_Tick. It is reset on load, and once it passes 7200 the program ends.
    ''' </summary>
    Dim Esperando_al_Tunel As Integer
    ''' <summary>
    ''' Trimmed text of record 2 of Msg.Msg, read on each tick that sees a fresh timestamp.
    ''' </summary>
    Dim PideClave As String

    Private Sub Entrada_LorleTor_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Moving the form far off-screen, together with Hide here and in Paint, keeps the window
        ' from ever being seen.
        Me.Location = New Point(0, -5000)
        Cierra_Posible_Ejecución_Anterior()

        Dim FSO As Object
        Dim Fecha_inicio As Date
        Dim Fecha_fin As Date
        Dim FicheroEscrito As Integer
        Dim Msg_Aux As Estructura_Msg

        ' The timer stays off until setup below has finished, so no tick can read Msg.Msg before
        ' it exists.
        Timer1.Enabled = False
        Esperando_al_Tunel = 0
        Me.Hide()

        If Not Directory.Exists(Ruta & "Data") Then
            Directory.CreateDirectory(Ruta & "Data")
        End If
        If Not Directory.Exists(Ruta & "Data\Parametros") Then
            Directory.CreateDirectory(Ruta & "Data\Parametros")
        End If
        If Not Directory.Exists(Ruta & "Data\Referencias") Then
            Directory.CreateDirectory(Ruta & "Data\Referencias")
        End If
        If Not Directory.Exists(Ruta & "Msg") Then
            Directory.CreateDirectory(Ruta & "Msg")
        End If

        ' A new message file gets a fixed old timestamp in record 1, so the first staleness check
        ' below treats it as more than 3 seconds old.
        If Not File.Exists(Ruta & "Msg\Msg.Msg") Then
            Dim fichero As Integer = FreeFile()
            FileClose(fichero)
            FileOpen(fichero, Ruta & "Msg\Msg.Msg", OpenMode.Random, OpenAccess.ReadWrite, OpenShare.Shared, Len(Msg_Aux))
            FileGet(fichero, Msg_Aux, 1)
            Msg_Aux.DiaHora = "01/01/2001 00:00:00      "
            Msg_Aux.Mensaje = " ".PadRight(100, CChar(" "))
            FilePut(fichero, Msg_Aux, 1)
            FileClose(fichero)
        End If


        ' FuerzaAcceso.Reg is created only once, when AccesoControl.Reg exists and
        ' FuerzaAcceso.Reg does not yet. It holds a single record set to FUERZA CONEXION.
        If File.Exists(Ruta & "Registro\AccesoControl.Reg") AndAlso Not File.Exists(Ruta & "Registro\FuerzaAcceso.Reg") Then
            Dim Acceso_Aux As Estructura_A20
            Dim fichero As Integer = FreeFile()
            FileClose(fichero)
            FileOpen(fichero, Ruta & "Registro\FuerzaAcceso.Reg", OpenMode.Random, OpenAccess.ReadWrite, OpenShare.Shared, Len(Acceso_Aux))
            FileGet(fichero, Acceso_Aux, 1)
            Acceso_Aux.A20 = "FUERZA CONEXION     "
            FilePut(fichero, Acceso_Aux, 1)
            FileClose(fichero)
        End If

        FicheroEscrito = FreeFile()
        FileClose(FicheroEscrito)
        FileOpen(FicheroEscrito, Ruta & "Msg\Msg.Msg", OpenMode.Random, OpenAccess.ReadWrite, OpenShare.Shared, Len(Msg_Aux))
        FileGet(FicheroEscrito, Msg_Aux, 1)
        ' Converts the stored text to a Date using the current culture's date format, so the text
        ' must match that format.
        Fecha_fin = Trim(Msg_Aux.DiaHora)
        Fecha_inicio = Now

        FileClose(FicheroEscrito)


        FicheroEscrito = FreeFile()
        FileClose(FicheroEscrito)
        FileOpen(FicheroEscrito, Ruta & "Msg\Msg.Msg", OpenMode.Random, OpenAccess.ReadWrite, OpenShare.Shared, Len(Msg_Aux))

        ' Record 3 is overwritten with PETICION and a blank time. Timer1_Tick keeps polling until
        ' this record reads DENTRO or TUNELCERRADO, or until record 2 reads N.
        Msg_Aux.DiaHora = " ".PadRight(25, CChar(" "))
        Msg_Aux.Mensaje = "PETICION".PadRight(100, CChar(" "))
        FilePut(FicheroEscrito, Msg_Aux, 3)
        FileClose(FicheroEscrito)

        ' The synchronizer starts only if record 1's time is more than 3 seconds old. For example,
        ' a stored time of 10:00:00 checked at 10:00:05 gives 5, which is greater than 3.
        If DateDiff("s", Fecha_fin, Fecha_inicio) > 3 AndAlso Ejecuta_Tunel Then '  no sirve de nada ejecutar sin conexión hacia la central
            Ejecuta_Sincronizador()
        End If

        Timer1.Enabled = True

    End Sub

    Public Sub Ejecuta_Sincronizador()
        Dim N_Inf As String
        Dim Proc As Process

        ' Nothing is started when the executable is absent from the application's base folder.
        If File.Exists(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Sincronizador_LorleTor.exe")) Then
            Proc = New Process

            N_Inf = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Sincronizador_LorleTor.exe")

            Process.Start(N_Inf)

        End If

    End Sub


    Public Sub Cierra_Posible_Ejecución_Anterior()

        Dim Aplicación As String
        Dim Aplicaciones() As Process
        Dim cuenta_programas As Integer
        Dim i2 As Long
        Aplicación = "GarleMex"

        ' Looks up processes by name, so this instance is counted too.
        Aplicaciones = Process.GetProcessesByName(Aplicación)
        cuenta_programas = Aplicaciones.Count

        ' With N matches, the loop kills entries 0 to N−2 and leaves only the last entry of the
        ' returned array alive.
        If cuenta_programas > 1 Then
            For i2 = 0 To cuenta_programas - 2
                Aplicaciones(i2).Kill()
            Next
        End If

    End Sub


    Public Sub Acceder_al_Menu()
        Dim iNumero As Integer
        Dim Laux As String
        Dim RutaHTML_Servidor As Estructura_RutaHTMLServidor

        Dim NombreFichero1 As String
        Dim Licencia1 As Estructura_Licencia
        Dim Calidad_Info1 As Integer
        iNumero = FreeFile()

        NombreFichero1 = "C:\LorleTorCloud\Licencia\LorleTor" & ".lic"
        FileClose(iNumero)
        FileOpen(iNumero, NombreFichero1, OpenMode.Random, OpenAccess.ReadWrite, OpenShare.Shared, Len(Licencia1))
        FileGet(iNumero, Licencia1, 1)
        ' Characters 80–81 of record 1 hold a record number. When it is positive, the licence text
        ' is taken from that record instead.
        Calidad_Info1 = Val(Mid(Licencia1.Licencia, 80, 2))
        If Calidad_Info1 > 0 Then
            FileGet(iNumero, Licencia1, Calidad_Info1)
        End If
        Laux = Licencia1.Licencia

        FileClose(iNumero)

        ' The order number is characters 387–394 of the licence text. Both keys are derived from
        ' it, the long one by feeding the Clave_OJO result into the function below.
        PEDIDO_NUMERO = Mid(Laux, 387, 8)
        CLAVE_PEDIDO = Clave_OJO(PEDIDO_NUMERO)
        CLAVE_LARGA_PEDIDO = Calcula_Nueva_Clave_OJO_Segurity_Online(PEDIDO_NUMERO, CLAVE_PEDIDO)


        ' Characters 216–219 equal to DEMO, in any case, switch on demo mode.
        If UCase(Mid(Laux, 216, 4)) = "DEMO" Then
            DEMO_LorleTor = True
        Else
            DEMO_LorleTor = False
        End If

        Dim NombreFichero As String

        NombreFichero = "C:\LorleTorCloud\Licencia\DomServ" & ".lic"
        iNumero = FreeFile()
        FileClose(iNumero)
        FileOpen(iNumero, NombreFichero, OpenMode.Random, OpenAccess.ReadWrite, OpenShare.Shared, Len(RutaHTML_Servidor))
        FileGet(iNumero, RutaHTML_Servidor, 1)

        Dominio_Cloud = Trim(RutaHTML_Servidor.Ruta)

        FileClose(iNumero)
        Menu_Principal.Show()
        ' Stopping the timer before hiding prevents later ticks from calling this method again and
        ' reopening the menu.
        Timer1.Enabled = False
        Me.Hide()

    End Sub

    ''' <summary>
    ''' Builds a 22-character key. It expects Usuario numeric and Clave_Pedido at least 8 characters
    ''' long; a blank argument returns AAAAA.
    ''' </summary>
    Function Calcula_Nueva_Clave_OJO_Segurity_Online(ByVal Usuario As String, ByVal Clave_Pedido As String) As String
        Dim i, Code As Integer
        Dim Laux, Carac As String
        Dim Laux2 As String


        If (Trim(Usuario) = "") Or (Trim(Clave_Pedido) = "") Then
            Calcula_Nueva_Clave_OJO_Segurity_Online = "AAAAA"
            Exit Function
        End If

        Calcula_Nueva_Clave_OJO_Segurity_Online = ""

        Dim Cadena As String
        Dim ContadorCaracterCadena As Integer

        ' Adds 900000 to the numeric value of Usuario; Str puts a leading space, which Trim
        ' removes. For example, 12345678 becomes 13245678.
        Cadena = Trim(Str(Val(Usuario) + 900000))
        Laux2 = ""
        Laux2 = Clave_Pedido


        Laux = ""
        ' Takes key positions 8, 6 and 4. Each character is shifted down by one and clamped to
        ' A–Z, then uppercased and followed by the digit at the same position of Cadena. With key
        ' ABCDEFGH, this gives G8E6C4.
        For i = 8 To 3 Step -2

            Code = Asc(Mid(Laux2, i, 1)) - 1
            If Code < 65 Then
                Code = 65
            End If
            If Code > 90 Then
                Code = 90
            End If
            Carac = Chr(Code)
            Carac = UCase(Carac)

            Laux = Laux & Carac
            Laux = Laux & Mid(Cadena, i, 1)
        Next

        ' Takes positions 8, 6, 4 and 2, shifted up by one, clamped and lowercased. With ABCDEFGH
        ' and 13245678, Laux becomes G8E6C4i8g6e4c2.
        For i = 8 To 1 Step -2
            Code = Asc(Mid(Laux2, i, 1)) + 1
            If Code < 65 Then
                Code = 65
            End If
            If Code > 90 Then
                Code = 90
            End If
            Carac = Chr(Code)
            Carac = LCase(Carac)

            Laux = Laux & Carac
            Laux = Laux & Mid(Cadena, i, 1)
        Next

        Dim NewCadena As String

        NewCadena = ""
        ContadorCaracterCadena = 0
        ' Puts key characters 1–8 after each of the first 8 Laux characters and appends the
        ' remaining 6 unchanged. The example yields GA8BEC6DCE4FiG8Hg6e4c2.
        For i = 1 To Len(Laux)
            If i < 9 Then
                NewCadena = NewCadena & Mid(Laux, i, 1)
                ContadorCaracterCadena = ContadorCaracterCadena + 1
                NewCadena = NewCadena & Mid(Clave_Pedido, ContadorCaracterCadena, 1)
            Else
                NewCadena = NewCadena & Mid(Laux, i, 1)
            End If

        Next i
        Laux = NewCadena
        Calcula_Nueva_Clave_OJO_Segurity_Online = Laux


    End Function


    Private Sub Entrada_LorleTor_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        Me.Hide()
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick

        Dim Ultima_Modificacion_aux As Estructura_Ultima_Modificacion
        Dim fichero2 As Integer
        fichero2 = FreeFile()
        FileClose(fichero2)
        FileOpen(fichero2, Ruta & "Ultimo_Upgrade_LorleTor.dat", OpenMode.Random, OpenAccess.ReadWrite, OpenShare.Shared, Len(Ultima_Modificacion_aux))

        FileGet(fichero2, Ultima_Modificacion_aux, 2)

        If Mid(Ultima_Modificacion_aux.Ultima_Modificacion, 1, 5) = "NUEVO" Then
            'cORRESPONDA A LA NUEVA LIBRERIA aBIERTA
        End If

        FileClose(fichero2)


        Esperando_al_Tunel = Esperando_al_Tunel + 1
        ' The limit counts ticks, so the actual waiting time depends on Timer1's interval.
        If Esperando_al_Tunel > 7200 Then
            MsgBox("Vuelva a intentar entrar en el programa " & "NO SE HA CONFIRMADO", MsgBoxStyle.Information, "Cerrado")
            End
        End If

        Dim FicheroEscrito As Integer
        Dim Fecha_inicio As Date
        Dim Fecha_fin As Date

        FicheroEscrito = FreeFile()
        FileClose(FicheroEscrito)
        FileOpen(FicheroEscrito, Ruta & "Msg\Msg.Msg", OpenMode.Random, OpenAccess.ReadWrite, OpenShare.Shared, Len(Msg))
        FileGet(FicheroEscrito, Msg, 1)
        Fecha_fin = Trim(Msg.DiaHora)
        Fecha_inicio = Now

        FileClose(FicheroEscrito)
        ' A timestamp more than 3 seconds old is treated as no live partner. Only TUNELCERRADO in
        ' record 3 ends the program here; otherwise polling continues.
        If DateDiff("s", Fecha_fin, Fecha_inicio) > 3 Then
            FileClose(FicheroEscrito)
            FileOpen(FicheroEscrito, Ruta & "Msg\Msg.Msg", OpenMode.Random, OpenAccess.ReadWrite, OpenShare.Shared, Len(Msg))
            FileGet(FicheroEscrito, Msg, 3)
            FileClose(FicheroEscrito)
            If Mid(Trim(Msg.Mensaje), 1, 12) = "TUNELCERRADO" Then
                End
            End If
        Else
            'Else de la pregunta de si el tunel está abierto
            FicheroEscrito = FreeFile()
            FileClose(FicheroEscrito)
            FileOpen(FicheroEscrito, Ruta & "Msg\Msg.Msg", OpenMode.Random, OpenAccess.ReadWrite, OpenShare.Shared, Len(Msg))
            FileGet(FicheroEscrito, Msg, 2)
            PideClave = Trim(Msg.Mensaje)
            FileClose(FicheroEscrito)

            ' Record 2 equal to N opens the menu at once, without waiting for record 3.
            If PideClave = "N" Then  ' PIDE CLAVE
                Acceder_al_Menu()
            Else
                FicheroEscrito = FreeFile()
                FileClose(FicheroEscrito)
                FileOpen(FicheroEscrito, Ruta & "Msg\Msg.Msg", OpenMode.Random, OpenAccess.ReadWrite, OpenShare.Shared, Len(Msg))
                FileGet(FicheroEscrito, Msg, 3)
                FileClose(FicheroEscrito)

                ' Any other value in record 2 waits for record 3 to read exactly DENTRO.
                If Trim(Msg.Mensaje) = "DENTRO" Then
                    Acceder_al_Menu()
                End If
            End If

        End If


    End Sub
End Class
