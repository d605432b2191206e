Imports Envio_de_SMS_LorleTor.Variables_SMS
Imports System.IO

Public Class Envio_SMS
  ''' <summary>
  ''' Name of the template last picked in ListView2. ListView2_Click and the delete button set it,
  ''' and Button2_Click copies it into the editor's name box so the editor knows which template it
  ''' is working on.
  ''' </summary>
  Private Nombre_SMS_Seleccionado As String

#Region "BLOQUE DE VARIABLES GLOBALES"
  ''' <summary>
  ''' While True, ListView1_SelectedIndexChanged returns at once. Bulk changes to the selection set
  ''' it around their loop so the selected rows are counted once at the end, not once for every row
  ''' whose state changes.
  ''' </summary>
  Private Desactiva_Seleccion As Boolean = False
  ''' <summary>
  ''' Outcome of the latest gateway call, written by Manda_SMS_Mundo_SMS and read by the send button
  ''' straight after each call. Resultado equal to "OK" after Trim is the only value the send button
  ''' treats as a successful send.
  ''' </summary>
  Private Resultado_Evnvio_SMS As Resultado_Evnvio_SMS_Estructura
  ''' <summary>
  ''' Set to True by Manda_SMS_Mundo_SMS when the balance is below one. The send button checks it
  ''' after its loop to buy a package or open the package form; it is cleared only on the automatic
  ''' purchase path.
  ''' </summary>
  Public Contratar_Paquete As Boolean
  Public Dar_de_Alta_Cliente As Boolean = False
#End Region

  ''' <summary>
  ''' Load order matters: Detecta_Servidor_Cloud must run first because it fills PEDIDO_NUMERO,
  ''' CLAVE_PEDIDO and URL_Servicios_SMS. The template list, the window title and every account call
  ''' below depend on those values.
  ''' </summary>
  Private Sub Envio_SMS_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    Dim Posicion As New Point(0, 0)
    Me.Location = Posicion
    Me.Text = "Envio de SMS     (" + Version_Modulo.Version + ")"

    ' Both folders point at the same fixed folder in this path. DIRECTORIO_SERVIDOR locates the
    ' Data record files read when sending and listing, and DIRECTORIO_LOCAL holds the Envio_SMS
    ' selection list.
    DIRECTORIO_LOCAL = "C:\LorleTorCloud"
    DIRECTORIO_SERVIDOR = "C:\LorleTorCloud"

    Detecta_Servidor_Cloud()
    Actualiza_Lista_de_SMS_CLOUD()

    Me.Text = "Envio de SMS     (" + Version_Modulo.Version + ") - Num. Cliente: " + PEDIDO_NUMERO
    '-------------------------------------------------------
    '         COMPROBAMOS SI EL CLIENTE ESTÁ DADO DE ALTA
    '-------------------------------------------------------
    Cliente_Alta = Revisa_ALTA_Cliente(PEDIDO_NUMERO, Calcula_Nueva_Clave_OJO_Segurity_Online(PEDIDO_NUMERO, CLAVE_PEDIDO))

    ' Each label calls Revisa_Los_SMS_Disponibles separately, so the balance is fetched twice.
    ' Each call also recolours both labels and stores the numeric balance used by
    ' Cuenta_Elementos_Seleccionados.
    Label_SMS_Disponibles.Text = "SMS Disponibles " & Trim(Revisa_Los_SMS_Disponibles)
    Label_SMS_tenemos.Text = Trim(Revisa_Los_SMS_Disponibles)
    Label_Seleccionados.Text = "Seleccionados 0"
    Contratar_Paquete = False

    ' "NO EXISTE" is the reply for a customer with no SMS account. In that case the account is
    ' created and the check and both balance labels are repeated, so the form shows the new
    ' account's balance.
    If Cliente_Alta = "NO EXISTE" Then

      '-------------------------------------------------------
      '   DAR DE ALTA AL CLIENTE CON UNO SMS GRATUITOS
      '-------------------------------------------------------
      Dim CLIENTE As New Service_Control_SMS.Service_SMS
      Dim FORMALIZAR As String
      FORMALIZAR = "SI"
      ' The reply of the registration call is not kept. The fresh check and balance read on the
      ' following lines are what show whether the account now exists.
      CLIENTE.Alta_Servicio_30(PEDIDO_NUMERO, _
                               Calcula_Nueva_Clave_OJO_Segurity_Online(PEDIDO_NUMERO, CLAVE_PEDIDO), _
                               FORMALIZAR)

      Cliente_Alta = Revisa_ALTA_Cliente(PEDIDO_NUMERO, Calcula_Nueva_Clave_OJO_Segurity_Online(PEDIDO_NUMERO, CLAVE_PEDIDO))
      Label_SMS_Disponibles.Text = "SMS Disponibles " & Trim(Revisa_Los_SMS_Disponibles)
      Label_SMS_tenemos.Text = Trim(Revisa_Los_SMS_Disponibles)

    End If

  End Sub


  ''' <summary>
  ''' Takes the server folder from the first fixed-length record of a configuration file and stores
  ''' its trimmed Carpeta field in DIRECTORIO_SERVIDOR. When that file does not exist, a fixed
  ''' folder is used instead.
  ''' </summary>
  Sub Detecta_Servidor()

    Dim Z, F As Integer
    Dim V As Estructura_Carpeta_Servidor

    If File.Exists("C:\AgentRed_Ext8\New_Folder_Server.DAT") Then
      F = FreeFile()
      FileClose(F)
      ' Random mode with record length Len(V) makes FileGet record 1 read exactly one structure's
      ' worth of bytes into V.
      FileOpen(F, "C:\AgentRed_Ext8\New_Folder_Server.DAT", OpenMode.Random, OpenAccess.Read, OpenShare.Shared, Len(V))
      FileGet(F, V, 1)
      DIRECTORIO_SERVIDOR = Trim(V.Carpeta)
      FileClose(F)
    Else

      DIRECTORIO_SERVIDOR = "C:\AGENTRED_EXT8"

    End If


  End Sub

  ''' <summary>
  ''' Reads the licence file to obtain the customer number and key, then asks the access service for
  ''' the customer's domain. All service addresses used later by this form are built from that
  ''' domain.
  ''' </summary>
  Sub Detecta_Servidor_Cloud()

    Dim Linea_de_Licencia, ultimo_Numero_PEDIDO As String, P, R As Integer, V As Estructura_Licencia
    Dim F = "C:\LorleTorCloud\Licencia\LorleTor.lic"

    '   U B I C A  L A  C A R P E T A  D E L  S E R V I D O R  C L O U D
    '-----------------------------------------------------------------------
    P = FreeFile()
    FileClose(P)
    FileOpen(P, F, OpenMode.Random, OpenAccess.ReadWrite, OpenShare.Shared, Len(V))
    FileGet(P, V, 1)
    ' Characters 80 and 81 of record 1 select which licence record to use. For example "03" makes
    ' the next FileGet read record 3. A value of 0, or text that Val reads as 0, keeps record 1.
    R = Val(Mid(V.Licencia, 80, 2))
    If R > 0 Then FileGet(P, V, R)

    Linea_de_Licencia = V.Licencia

    FileClose(P)

    ' The customer number is the 8 characters starting at position 387 of the chosen licence line.
    ' CLAVE_PEDIDO is then derived from it by Clave_OJO.
    PEDIDO_NUMERO = Mid(Linea_de_Licencia, 387, 8)
    CLAVE_PEDIDO = Clave_OJO(PEDIDO_NUMERO)

    ' I N I C I A L I Z A C I O N   D E S D E  W E B S E R V I C E   C L O U D -------
    Dim ACCESO As New Servicio_Acceso_LorleTor.Service1_Lorletor
    Dim Resultado As String

    ' The reply holds several fields joined by "$&$". Only the first field, the customer's domain,
    ' is used here.
    Resultado = ACCESO.Dominio_y_Ruta_Servidor_LorleTor(PEDIDO_NUMERO, Calcula_Nueva_Clave_OJO_Segurity_Online(PEDIDO_NUMERO, CLAVE_PEDIDO))
    Dim DatosRecepcion() As String

    DatosRecepcion = Split(Resultado, "$&$")

    DOMINIO_FTP = CStr("ftp.") & Trim(DatosRecepcion(0))
    DOMINIO_HTML = CStr("www.") & Trim(DatosRecepcion(0))

    ' Every Service_Cloud_SMS proxy in this class has its Url set to this value before use. The
    ' Service_Control_SMS proxies are created without setting Url.
    URL_Servicios_SMS = CStr("http://") & Trim(DatosRecepcion(0)) & CStr("/Servicio_Web_LorleTor/Service_SMS.asmx")

    '-----------------------------------------------------------------------------

  End Sub

#Region "LISTA DE SMS SGUARDADAS COMO PREDETERMINADAS"
  ''' <summary>
  ''' Fills ListView2 from the .sm1 template files in DIRECTORIO_SERVIDOR. Column 0 shows each file
  ''' name without its extension, and subitem 1 keeps the full path.
  ''' </summary>
  Sub Actualiza_Lista_de_SMS()

    '---------------------------------------------------------------------
    '      LOCALIZA LOS MODELOS DE SMS EN EL DIRECTORIO DEL USUARIO
    '---------------------------------------------------------------------

    Dim FileList As Array
    Dim FileList_DF As Array
    Dim CaminoArchivoModeloSMS As String
    Dim X, t As Integer
    Dim DE As String


    FileList = System.IO.Directory.GetFiles(DIRECTORIO_SERVIDOR, "*.sm1")


    ' FileList_DF refers to the same array as FileList, not a copy. Each write through one name is
    ' therefore seen through the other.
    FileList_DF = FileList

    ListView2.Items.Clear()

    For X = 0 To System.IO.Directory.GetFiles(DIRECTORIO_SERVIDOR, "*.sm1").Count - 1
      DE = ""
      CaminoArchivoModeloSMS = ""

      CaminoArchivoModeloSMS = FileList(X)

      ' Scans the path backwards for the last backslash, so only the file-name part is separated,
      ' whatever the folder depth.
      For t = Len(FileList(X)) To 1 Step -1
        If Mid(FileList(X), t, 1) = CStr("\") Then
          FileList_DF(X) = Mid(FileList(X), t + 1, Len(FileList(X)) - t)
          FileList(X) = Mid(FileList(X), 1, Len(FileList(X)) - 4)
          Exit For
        End If
      Next


      DE = FileList_DF(X)

      ' The list was cleared before the loop, so item X is the row just added, and its subitem
      ' gets the full path captured before trimming.
      ListView2.Items.Add(DE)
      ListView2.Items(X).SubItems.Add(CaminoArchivoModeloSMS)

    Next

  End Sub
  ''' <summary>
  ''' Replaces ListView2's rows with the template names returned by the cloud service. The "D"
  ''' argument is the same value that the read and delete calls pass.
  ''' </summary>
  Sub Actualiza_Lista_de_SMS_CLOUD()
    Dim Resultado As String, FileList() As Object
    Dim X As Integer, DE As String

    ListView2.Items.Clear()

    Dim ACCESO As New Service_Cloud_SMS.Service_SMS
    ACCESO.Url = URL_Servicios_SMS
    Resultado = ACCESO.Lista_Modelos_SMS(PEDIDO_NUMERO, _
                                         Calcula_Nueva_Clave_OJO_Segurity_Online(PEDIDO_NUMERO, CLAVE_PEDIDO), _
                                         "D")

    ' The names arrive separated by ";". An empty reply, or a trailing ";", produces one blank
    ' row.
    FileList = Split(Resultado, ";")


    For X = 0 To FileList.Count - 1

      ListView2.Items.Add(FileList(X))

    Next

  End Sub

#End Region

#Region "REVISION MODULO SOLO MANTENIMIENTO ID NUMERO PEDIDOS"
  '           S O L O   A S I E N T O  D E   C U E N T A S 
  '---------------------------------------------------------
  Sub Localiza_NUMERO_PEDIDO_Y_CLAVE()

    ' Becomes True as soon as any of the three sources yields a customer number. It decides
    ' whether the later sources are tried and whether the application is closed.
    Dim B10 As Boolean = False
    Dim V As Estructura_Ficha_Oculto
    Dim Z, F As Integer
    Dim DIRECTORIO As String

    Dim DEPURACION As Estructura_NumeroPedido

    '1ºREVISION
    If File.Exists(DIRECTORIO_LOCAL + "\" & "NumeroPedido.dat") Then
      B10 = True
      F = FreeFile()
      FileClose(F)
      FileOpen(F, DIRECTORIO_LOCAL + "\" & "NumeroPedido.dat", OpenMode.Random, OpenAccess.Read, OpenShare.Shared, Len(DEPURACION))
      FileGet(F, DEPURACION, 1)
      PEDIDO_NUMERO = DEPURACION.Numero_Pedido
      CLAVE_PEDIDO = Clave_OJO(PEDIDO_NUMERO)
      FileClose(F)
    Else
      '2ºREVISION
      If File.Exists("C:\Windows\system32\" + Fichero_Mantenimiento) Then
        ' A maintenance file of length zero is skipped, so B10 stays False and the next source is
        ' tried.
        If FileLen("C:\WINDOWS\system32\" + Fichero_Mantenimiento) > 0 Then
          B10 = True
          F = FreeFile()
          FileClose(F)
          FileOpen(F, "C:\WINDOWS\system32\" + Fichero_Mantenimiento, OpenMode.Random, OpenAccess.Read, OpenShare.Shared, Len(V))
          FileGet(F, V, 1)
          PEDIDO_NUMERO = V.Numero_de_Usuario
          CLAVE_PEDIDO = Clave_OJO(PEDIDO_NUMERO)
          FileClose(F)
        End If
      End If


      If B10 = False Then
        '3ºREVISION
        If File.Exists("c:\Windows\" + Fichero_Mantenimiento) Then
          If FileLen("c:\windows\" + Fichero_Mantenimiento) > 0 Then
            B10 = True
            F = FreeFile()
            FileClose(F)
            FileOpen(F, "c:\windows\" + Fichero_Mantenimiento, OpenMode.Random, OpenAccess.Read, OpenShare.Shared, Len(V))
            FileGet(F, V, 1)
            PEDIDO_NUMERO = V.Numero_de_Usuario
            CLAVE_PEDIDO = Clave_OJO(PEDIDO_NUMERO)
            FileClose(F)
          End If
        End If
      End If
    End If

    ' With no source found, the user is told and End terminates the whole application, not just
    ' this form.
    If B10 = False Then
      MsgBox("No se ha podido enctontrar el Usuario" + Chr(13) + Chr(13) + _
             "Identificación Cliente : " & PEDIDO_NUMERO, vbInformation, "La aplicación se cerrará (Versión: " + Version_Modulo.Version + ")")
      End
    End If


  End Sub

#End Region

#Region "AVISOS PARA LA GESTION DE PAQUETES SMS, CONSUMO, RESERVA ...."

  ''' <summary>
  ''' Asks the account service for the balance, colours the balance labels red when it is below one
  ''' and blue/green otherwise, and returns the balance as text. It also stores the number in
  ''' Numero_de_SMS_Disponibles_para_el_Cliente.
  ''' </summary>
  Public Function Revisa_Los_SMS_Disponibles() As String

    Dim ACCESO As New Service_Control_SMS.Service_SMS
    Dim Resultado As String
    Resultado = ACCESO.Disponible_SMS(PEDIDO_NUMERO, _
                                      Calcula_Nueva_Clave_OJO_Segurity_Online(PEDIDO_NUMERO, CLAVE_PEDIDO))

    '       BAJO DE SMS DISPONIBLES LO PONEMOS EN ROJO PARA AVISAR AL USUARIO
    '--------------------------------------------------------------------------
    If Val(Resultado) < 1 Then
      Resultado = "0"
      Label_SMS_Disponibles.ForeColor = Color.Red
      Label_SMS_tenemos.ForeColor = Color.Red
    Else
      Label_SMS_Disponibles.ForeColor = Color.Blue
      Label_SMS_tenemos.ForeColor = Color.Green
    End If

    ' This stored number is what Cuenta_Elementos_Seleccionados compares the selected row count
    ' against.
    Numero_de_SMS_Disponibles_para_el_Cliente = Val(Resultado)


    Return Resultado

  End Function

  ' The account service's answer for this customer: "NO EXISTE" when he has no SMS account yet.
  Public Function Revisa_ALTA_Cliente(ByVal Usuario As String, ByVal Clave As String) As String
    ' A new proxy is created for each check; the reply text is returned unchanged.
    Dim ACCESO As New Service_Control_SMS.Service_SMS
    Return ACCESO.Chequea_ALTA_SMS(Usuario, Clave)
  End Function

#End Region

  Private Sub ListView2_Click(sender As Object, e As EventArgs) Handles ListView2.Click

    Dim Modelo_SMS, I As Integer
    Dim RESULTADO As Service_Cloud_SMS.Estructura_SMS_Text

    ' Index of the first selected template; the item's text is the name the cloud service stores
    ' it under.
    I = ListView2.SelectedItems(0).Index()

    Dim ACCESO As New Service_Cloud_SMS.Service_SMS
    ACCESO.Url = URL_Servicios_SMS

    Nombre_SMS_Seleccionado = ListView2.Items(I).Text

    ' The reply carries the template's sender and text. Both are trimmed into the From and message
    ' boxes, where the send button later reads them.
    RESULTADO = ACCESO.Recupera_Modelo_SMS(PEDIDO_NUMERO, _
                                           Calcula_Nueva_Clave_OJO_Segurity_Online(PEDIDO_NUMERO, CLAVE_PEDIDO), _
                                           "D", Nombre_SMS_Seleccionado)

    TextBox_DE.Text = Trim(RESULTADO.Remitente)
    TextBox_Mensaje_SMS.Text = Trim(RESULTADO.Texto)


  End Sub

  Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click

    ' Editing needs a selected template, because the editor receives its name together with its
    ' text.
    If ListView2.SelectedItems.Count < 1 Then
      MsgBox("Seleccione primero un modelo de mensaje en la lista inferior", MsgBoxStyle.Information, "No se ha seleccionado ningún mensaje")
      Exit Sub
    End If

    Dim EDITOR As New Editor_SMS
    ' The editor is shown without waiting. Its boxes are filled right after Show with the current
    ' message, sender and template name.
    EDITOR.Show()

    EDITOR.TextBox_Mensaje_SMS.Text = TextBox_Mensaje_SMS.Text
    EDITOR.TextBox_DE.Text = TextBox_DE.Text
    EDITOR.TextBox1.Text = Nombre_SMS_Seleccionado ' PONE EN EL MODULO DE EDICION DE PLANTILLAS DE SMS EL NOMBRE DEL MODELO
  End Sub

  Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click

    ' The template list is reloaded before a blank editor is opened.
    Actualiza_Lista_de_SMS_CLOUD()

    Dim EDITOR As New Editor_SMS
    EDITOR.Show()

  End Sub

  ''' <summary>
  ''' Sends one message through the gateway web service to the number in TextBox_AL, with TextBox_DE
  ''' as sender. It stores the outcome in Resultado_Evnvio_SMS and, when the balance is exhausted,
  ''' skips the gateway and raises Contratar_Paquete.
  ''' </summary>
  Sub Manda_SMS_Mundo_SMS(MENSAJE_TEXTO As String)
    Dim Modelo_SMS As Integer
    Dim Resultado As String
    Dim RES, Descrip As String
    Dim Ax, DescripR As String

    Dim WS As Mundo_SMS.MundoSMSWebService
    Dim Usuario, Password As String

    Usuario = "<USUARIO_MUNDOSMS>"
    Password = "<PASSWORD_MUNDOSMS>"

    '-----------------------------------------------

    '        S I  N O  H A Y  S M S  D I S P O N I B L  E S
    '----------------------------------------------------------
    '           H A C E M O S  A L T A   P A Q U E T E  S M S 

    If Val(Revisa_Los_SMS_Disponibles) < 1 Then
      Contratar_Paquete = True
      Resultado_Evnvio_SMS.Resultado = "NO TIENE SMS".PadRight(50, " ")
      Resultado_Evnvio_SMS.Descripcion = "NO TIENE  SMS".PadRight(50, " ")
      Resultado_Evnvio_SMS.Credito = "0".PadRight(50, " ")
      Exit Sub

    End If
    '
    Resultado_Evnvio_SMS.Resultado = " ".PadRight(50, " ")
    Resultado_Evnvio_SMS.Descripcion = " ".PadRight(50, " ")
    Resultado_Evnvio_SMS.Credito = " ".PadRight(50, " ")

    WS = New Mundo_SMS.MundoSMSWebService

    '           R O B O T  S M S   ' """ R O B O T """"
    Resultado = WS.sendsms(Usuario, _
                       Password, _
                       Trim(TextBox_AL.Text), _
                       MENSAJE_TEXTO, _
                       Trim(TextBox_DE.Text), _
                       "", "", "", "", False, False, _
                       "", "", "", "", "", "", "", "", "", "", "", _
                       0.0, 0.0)
    '-------------------------------------------------------------------

    If Mid(Trim(Resultado), 1) = "0" Then
      RES = "OK"
      Descrip = RES
    Else

      '       R E V I S I O N   R E S U L T A D O 
      '---------------------------------------------------
      Select Case Mid(Trim(Resultado), 1)

        Case "1"
          RES = "OK"
          Descrip = RES


        Case "2"
          RES = "Error"
          Descrip = "Número u Operadora no Válida"


        Case "3"
          RES = "Error"
          Descrip = "Fallo de autentificación"


        Case "4"
          RES = "Error"
          Descrip = "Error en la validación del remitente"

        Case "5"
          RES = "Error ###"
          Descrip = ""


      End Select
    End If
    '----------------------------------------------------


    Resultado_Evnvio_SMS.Resultado = RES
    Resultado_Evnvio_SMS.Descripcion = Descrip
    Resultado_Evnvio_SMS.Credito = ""

  End Sub

  Sub xxx_Manda_SMS(MENSAJE_TEXTO As String)

  End Sub


#Region "PRUEBAS VARIAS"


  ''' <summary>
  ''' Test buttons 5 to 10 call the account service with a fixed customer number and key and show
  ''' the raw reply in TextBox1. They do not touch the global customer data.
  ''' </summary>
  Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
    Dim CLIENTE As New Service_Control_SMS.Service_SMS
    Dim PEDIDO_NUMERO, CLAVE_PEDIDO, FORMALIZAR As String
    PEDIDO_NUMERO = "00000007"
    CLAVE_PEDIDO = "<CLAVE_PEDIDO_PRUEBA>"
    FORMALIZAR = "NO"

    TextBox1.Text = CLIENTE.Alta_Servicio(PEDIDO_NUMERO, CLAVE_PEDIDO, FORMALIZAR)

  End Sub

  ''' <summary>
  ''' Requests a package of "300" for the fixed test customer and shows the service's reply.
  ''' </summary>
  Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
    Dim CLIENTE As New Service_Control_SMS.Service_SMS
    Dim PEDIDO_NUMERO, CLAVE_PEDIDO, PAQUETE As String
    PEDIDO_NUMERO = "00000007"
    CLAVE_PEDIDO = "<CLAVE_PEDIDO_PRUEBA>"
    PAQUETE = "300"

    TextBox1.Text = CLIENTE.Compra_Paquete_SMS(PEDIDO_NUMERO, CLAVE_PEDIDO, PAQUETE)
  End Sub

  Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
    Dim CLIENTE As New Service_Control_SMS.Service_SMS
    Dim PEDIDO_NUMERO, CLAVE_PEDIDO As String
    PEDIDO_NUMERO = "00000007"
    CLAVE_PEDIDO = "<CLAVE_PEDIDO_PRUEBA>"

    TextBox1.Text = CLIENTE.Disponible_SMS(PEDIDO_NUMERO, CLAVE_PEDIDO)
  End Sub

  Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click
    Dim CLIENTE As New Service_Control_SMS.Service_SMS
    Dim PEDIDO_NUMERO, CLAVE_PEDIDO, SMSS As String
    PEDIDO_NUMERO = "00000007"
    CLAVE_PEDIDO = "<CLAVE_PEDIDO_PRUEBA>"
    SMSS = Trim(TextBox2.Text)

    ' Consumes the count typed in TextBox2, trimmed, for the test customer.
    TextBox1.Text = CLIENTE.Consume_SMS(PEDIDO_NUMERO, CLAVE_PEDIDO, SMSS)
  End Sub

  Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click
    Dim CLIENTE As New Service_Control_SMS.Service_SMS
    Dim PEDIDO_NUMERO, CLAVE_PEDIDO As String
    PEDIDO_NUMERO = "00000007"
    CLAVE_PEDIDO = "<CLAVE_PEDIDO_PRUEBA>"

    TextBox1.Text = CLIENTE.Chequea_ALTA_SMS(PEDIDO_NUMERO, CLAVE_PEDIDO)
  End Sub

  Private Sub Button10_Click(sender As Object, e As EventArgs) Handles Button10.Click
    Dim CLIENTE As New Service_Control_SMS.Service_SMS
    Dim PEDIDO_NUMERO, CLAVE_PEDIDO, CLIENTE_Movil As String
    PEDIDO_NUMERO = "00000007"
    CLAVE_PEDIDO = "<CLAVE_PEDIDO_PRUEBA>"
    CLIENTE_Movil = Trim(TextBox3.Text)
    TextBox1.Text = CLIENTE.Envia_Aviso_250_SMS(PEDIDO_NUMERO, CLAVE_PEDIDO, CLIENTE_Movil)
  End Sub

  Private Sub Button11_Click(sender As Object, e As EventArgs) Handles Button11.Click

  End Sub
#End Region

  ''' <summary>
  ''' Sends the message to every selected row of ListView1, or once to TextBox_AL when no row is
  ''' selected in plain mode. It charges and logs each successful send, then handles an exhausted
  ''' balance by buying or offering a package.
  ''' </summary>
  Private Sub Button_ENVIA_SMS_Click(sender As Object, e As EventArgs) Handles Button_ENVIA_SMS.Click

    Dim ACCESO As New Service_Control_SMS.Service_SMS
    Dim V1, V2, N1 As Int64, Modelo_SMS, I, Z, R As Integer
    Dim F, PEDIDO_NUMERO, CLAVE_PEDIDO As String
    Dim V As Estructura_Clientes01
    Dim DATO As String
    Dim CLI As Estructura_Propietario01

    Label_Resultado.Text = ""

    Dim FICHERO1 As String
    Dim Movil As String
    Dim SON_IGUAL_E_IGUAL_A As Boolean
    Dim SMS_Envio_Cliente As Boolean


    ' Record files for clients and owners; their record numbers come from subitem 3 of each
    ' ListView1 row.
    FICHERO1 = DIRECTORIO_SERVIDOR & CStr("\Data\Clientes01.dat")
    ' PROPIETARIO Y VENDEDOR-------------------------------------
    Dim FICHERO2 As String
    FICHERO2 = DIRECTORIO_SERVIDOR & CStr("\Data\Propietarios01.dat")


    ' The LED shows green for the whole run and is set back to black after the loops.
    PictureBox_Led.Image = PictureBox_LedVerde.Image
    If InStr(1, TextBox_Mensaje_SMS.Text, "/*/") = 0 And InStr(1, TextBox_Mensaje_SMS.Text, "/#/") = 0 Then
      Modalidad_de_Envio = False
    Else
      Modalidad_de_Envio = True
    End If

    ' The template is kept so it can be put back before each recipient and at the end. Otherwise
    ' one recipient's filled-in data would become the next recipient's template.
    Mensaje_Texto_Inicial = TextBox_Mensaje_SMS.Text

    If Modalidad_de_Envio = False Then

      '---------------------------------------------------------------
      '           ENVIA SOLO EL MENSAJE CON NOMBRE,FECHA,NIF,TEL
      '---------------------------------------------------------------

      '------------------------------------------------------------------------
      '             R E C O R R I D O   L I S T A  C L I E N T E S
      '------------------------------------------------------------------------
      Dim SMS_ENVIADOS As Boolean = False
      For I = 0 To ListView1.Items.Count - 1
        If ListView1.Items.Item(I).Selected = True Then
          SMS_ENVIADOS = True
          TextBox_Mensaje_SMS.Text = Mensaje_Texto_Inicial


          '-------------------------------------------------
          '      D A T O  D E S D E  E L  F I C H E R O
          '        CLIENTE O VENDEDOR O PROPIETARIO 
          '--------------------------------------------------
          Select Case UCase(Tipo_Dato)

            Case "CLIENTE"
              N1 = FreeFile()
              FileClose(N1)
              FileOpen(N1, FICHERO1, OpenMode.Random, OpenAccess.ReadWrite, OpenShare.Shared, Len(V))
              ' Subitem 3 holds the record number written when the list was loaded. Only its first
              ' 6 characters are read.
              V1 = Val(Mid(ListView1.Items(I).SubItems(3).Text, 1, 6))
              ' LOF divided by the record length is the record count. For example, a 4000-byte
              ' file of 200-byte records accepts numbers 1 to 20. Any other number stops the whole
              ' run at this row, and later rows are not sent.
              If V1 > 0 And V1 <= LOF(N1) / Len(V) Then
                FileGet(N1, V, V1)
              Else
                MsgBox("No se ha podido identificar el movil del cliente", MsgBoxStyle.Information, "SMS no enviado")

                Exit Sub
              End If
              FileClose(N1)

            Case "PROPIETARIO"
              N1 = FreeFile()
              FileClose(N1)
              FileOpen(N1, FICHERO2, OpenMode.Random, OpenAccess.ReadWrite, OpenShare.Shared, Len(CLI))
              V1 = Val(Mid(ListView1.Items(I).SubItems(3).Text, 1, 6))
              If V1 > 0 And V1 <= LOF(N1) / Len(CLI) Then
                FileGet(N1, CLI, V1)
              Else
                MsgBox("No se ha podido identificar el movil del propietario", MsgBoxStyle.Information, "SMS no enviado")
                Exit Sub
              End If
              FileClose(N1)

          End Select
          '---------------------------------------------------


          Select Case UCase(Tipo_Dato)
            Case "CLIENTE"
              Movil = Limpia_Telefono(Trim(V.Movil))
            Case "PROPIETARIO"
              Movil = Limpia_Telefono(Trim(CLI.Movil))
            ' For any other type, V was never read, so its Movil field is empty and the recipient
            ' number is empty.
            Case Else
              Movil = Limpia_Telefono(Trim(V.Movil))
          End Select

          TextBox_AL.Text = Movil

          ' The repaint and DoEvents let the user see this recipient's number and text before
          ' being asked to confirm.
          TextBox_Mensaje_SMS.Refresh()
          Application.DoEvents()

          ' Unchecked sends without asking. Checked asks once per recipient: No marks the row "NO
          ' ENVIADO" and moves on, while Cancel leaves the sub at once, skipping the text restore,
          ' the LED reset and the package check.
          If CheckBox1.CheckState = CheckState.Unchecked Then
            SMS_Envio_Cliente = True
          Else

            '------------ ESPERAMOS CONFIRMACION DE LA VISUALIZACION DEL SMS ANTES DE ENVIARLO
            Application.DoEvents()
            Select Case MsgBox("¿Desea realmente enviar este mensaje?", vbYesNoCancel, "Enviar SMS")
              Case vbYes
                SMS_Envio_Cliente = True
              Case vbNo
                SMS_Envio_Cliente = False
              Case vbCancel
                Exit Sub
            End Select
          End If

          If SMS_Envio_Cliente = True Then

            Manda_SMS_Mundo_SMS(TextBox_Mensaje_SMS.Text)

            ' The row's column 2 shows the gateway description, or "NO ENVIADO" when the user
            ' declined.
            ListView1.Items(I).SubItems(2).Text = Trim(Resultado_Evnvio_SMS.Descripcion)

            If Trim(Resultado_Evnvio_SMS.Resultado) = "OK" Then
              Label_Resultado.ForeColor = Color.Green
              Label_Resultado.Text = Resultado_Evnvio_SMS.Descripcion
              ' The balance is charged and the message logged only after an "OK" result.
              ' Guarda_un_SMS reads TextBox_AL and the message box, so it must run before the
              ' template is put back.
              Consume_un_SMS()
              Guarda_un_SMS()
            Else
              Label_Resultado.ForeColor = Color.Red
              Label_Resultado.Text = Resultado_Evnvio_SMS.Descripcion
            End If
            TextBox_Mensaje_SMS.Text = Mensaje_Texto_Inicial
            Application.DoEvents()
          Else
            Label_Resultado.Text = "NO ENVIADO"
            ListView1.Items(I).SubItems(2).Text = "NO ENVIADO"
          End If

        End If
      Next

      ' With no row selected, one message is sent to whatever number is already in TextBox_AL,
      ' using the same confirmation and charging rules.
      If SMS_ENVIADOS = False Then

        TextBox_Mensaje_SMS.Text = Mensaje_Texto_Inicial
        If CheckBox1.CheckState = CheckState.Unchecked Then
          SMS_Envio_Cliente = True
        Else

          '------------ ESPERAMOS CONFIRMACION DE LA VISUALIZACION DEL SMS ANTES DE ENVIARLO
          Application.DoEvents()
          Select Case MsgBox("¿Desea realmente enviar este mensaje?", vbYesNoCancel, "Enviar SMS")
            Case vbYes
              SMS_Envio_Cliente = True
            Case vbNo
              SMS_Envio_Cliente = False
            Case vbCancel
              Exit Sub
          End Select
        End If

        If SMS_Envio_Cliente = True Then
          Manda_SMS_Mundo_SMS(TextBox_Mensaje_SMS.Text)


          If Trim(Resultado_Evnvio_SMS.Resultado) = "OK" Then
            Label_Resultado.ForeColor = Color.Green
            Label_Resultado.Text = Resultado_Evnvio_SMS.Descripcion
            Consume_un_SMS()
            Guarda_un_SMS()
          Else
            Label_Resultado.ForeColor = Color.Red
            Label_Resultado.Text = Resultado_Evnvio_SMS.Descripcion
          End If
          TextBox_Mensaje_SMS.Text = Mensaje_Texto_Inicial
          Application.DoEvents()
        Else
          Label_Resultado.Text = "NO ENVIADO"
        End If
      End If
      '-------------
    Else

      '--------------------------------------------------------
      '            H A C E R   E L   S M S   C O N   D A T O S 
      '--------------------------------------------------------

      '-------------------------------------------------------------------------
      '                   R E C O R R I D O
      '-------------------------------------------------------------------------

      For I = 0 To ListView1.Items.Count - 1

        If ListView1.Items.Item(I).Selected = True Then

          TextBox_Mensaje_SMS.Text = Mensaje_Texto_Inicial
          ' In data mode the whole subitem is read with Val, and the same number picks the record
          ' for both the text and the mobile number.
          V1 = Val(ListView1.Items(I).SubItems(3).Text)
          Compositor_de_SMS_con_Datos(V1, UCase(Tipo_Dato))
          '----------------------------------------------
          Compositor_Datos_Inmobiliaria()
          '---------------------------------------------

          '  RECUPERAMOS EL NUMERO DE MOVIL
          '------------------------------------------------------------------------------------
          Movil = ""
          Select Case UCase(Tipo_Dato)
            Case "CLIENTE"

              N1 = FreeFile()
              FileClose(N1)
              FileOpen(N1, FICHERO1, OpenMode.Random, OpenAccess.ReadWrite, OpenShare.Shared, Len(V))
              If V1 > 0 And V1 <= LOF(N1) / Len(V) Then
                FileGet(N1, V, V1)
                Movil = Limpia_Telefono(Trim(V.Movil))
              End If
              FileClose(N1)

            Case "PROPIETARIO"
              N1 = FreeFile()
              FileClose(N1)
              FileOpen(N1, FICHERO2, OpenMode.Random, OpenAccess.ReadWrite, OpenShare.Shared, Len(CLI))

              If V1 > 0 And V1 <= LOF(N1) / Len(CLI) Then
                FileGet(N1, CLI, V1)
                Movil = Limpia_Telefono(Trim(CLI.Movil))
              End If
              FileClose(N1)


          End Select

          TextBox_AL.Text = Movil

          TextBox_Mensaje_SMS.Refresh()
          Application.DoEvents()

          If CheckBox1.CheckState = CheckState.Unchecked Then
            SMS_Envio_Cliente = True
          Else


            '------------ ESPERAMOS CONFIRMACION DE LA VISUALIZACION DEL SMS ANTES DE ENVIARLO
            Application.DoEvents()
            Select Case MsgBox("¿Desea realmente enviar este mensaje?", vbYesNoCancel, "Enviar SMS")
              Case vbYes
                SMS_Envio_Cliente = True
              Case vbNo
                SMS_Envio_Cliente = False
              Case vbCancel
                Exit Sub
            End Select
          End If

          If SMS_Envio_Cliente = True Then

            Manda_SMS_Mundo_SMS(TextBox_Mensaje_SMS.Text)

            ListView1.Items(I).SubItems(2).Text = Trim(Resultado_Evnvio_SMS.Descripcion)
            If Trim(Resultado_Evnvio_SMS.Resultado) = "OK" Then
              Label_Resultado.ForeColor = Color.Green
              Label_Resultado.Text = Resultado_Evnvio_SMS.Descripcion
              Consume_un_SMS()
              Guarda_un_SMS()
            Else
              Label_Resultado.ForeColor = Color.Red
              Label_Resultado.Text = Resultado_Evnvio_SMS.Descripcion
            End If
            TextBox_Mensaje_SMS.Text = Mensaje_Texto_Inicial
            Application.DoEvents()
          Else
            Label_Resultado.Text = "NO ENVIADO"
            ListView1.Items(I).SubItems(2).Text = "NO ENVIADO"
          End If

        End If
      Next

    End If

    TextBox_Mensaje_SMS.Text = Mensaje_Texto_Inicial
    PictureBox_Led.Image = PictureBox_LedNegro.Image

    FileClose(N1)

    ' Contratar_Paquete is set by Manda_SMS_Mundo_SMS when a send found no balance.
    If Contratar_Paquete = True Then

      PEDIDO_NUMERO = Variables_Globales.PEDIDO_NUMERO
      CLAVE_PEDIDO = Calcula_Nueva_Clave_OJO_Segurity_Online(PEDIDO_NUMERO, Variables_Globales.CLAVE_PEDIDO)

      ' A reply of "NO", compared in upper case, lets the last package be bought again
      ' automatically. Any other reply opens the package form so the user can decide.
      If UCase(ACCESO.Ver_Si_Requiere_Confirmacion_Compra(PEDIDO_NUMERO, CLAVE_PEDIDO)) = "NO" Then
        If ACCESO.Repite_Compra_Paquete_SMS(PEDIDO_NUMERO, CLAVE_PEDIDO) = "OK" Then

          MsgBox("Se ha procedido a adquirir un nuevo paquete de SMS", _
                 MsgBoxStyle.Information + _
                 MsgBoxStyle.OkOnly, _
                 "Nuevo Paquete")
          ' After a purchase, the balance is read again for each label, which also recolours them.
          Label_SMS_Disponibles.Text = "SMS Disponibles " & Trim(Revisa_Los_SMS_Disponibles)
          Label_SMS_tenemos.Text = Trim(Revisa_Los_SMS_Disponibles)
          Contratar_Paquete = False

        Else

          MsgBox("No se ha podido adquirir un nuevo paquete de SMS", _
                 MsgBoxStyle.Information + _
                 MsgBoxStyle.OkOnly, _
                 "Compra de nuevo paquete no confirmada")
          ' The flag is cleared after a failed automatic purchase too. On the form path it stays
          ' set until a later automatic purchase clears it.
          Contratar_Paquete = False
        End If
      Else
        Alta_Paquetes_SMS.Show()
      End If

    End If

    FileClose(N1)
    '------------------------------------------------

  End Sub

  ''' <summary>
  ''' Loads ListView1 from the selection file Lista_SMS.Dat. Each entry becomes a row showing name,
  ''' cleaned mobile, an empty status column and the record number that the send button later
  ''' reopens.
  ''' </summary>
  Private Sub Carga_Lista_Seleccionada()

    Dim SMS As Lista_SMS_Estructura
    Dim Z, F, V1, I, SEP, N1 As Int64, CNTR5, Tipos As Integer
    Dim FICHERO_SMS, DATO As String
    Dim CLI As Estructura_Propietario01
    Dim CLIE As Estructura_Clientes01
    Dim FICHERO1, FICHERO2 As String
    ' The Envio_SMS subfolder is created when missing, so the later File.Exists check is the only
    ' case left for a missing list.
    Dim DIRECTORIO_1 As String = CStr(DIRECTORIO_LOCAL + "\Envio_SMS")
    Dim ENCONTRADO As Boolean = False

    '--------------------------------------------------------

    Dim CNT_CLIENTES As Int64 = 0
    Dim CNT_CLIENTES_CON_MOVIL As Int64 = 0

    CNT_CLIENTES = 0
    CNT_CLIENTES_CON_MOVIL = 0


    If Not (System.IO.Directory.Exists(CStr(DIRECTORIO_1))) Then
      System.IO.Directory.CreateDirectory(CStr(DIRECTORIO_1))
    End If
    FICHERO_SMS = CStr(DIRECTORIO_1 + "\Lista_SMS.Dat")

    If File.Exists(FICHERO_SMS) Then

      F = FreeFile()
      FileClose(F)
      FileOpen(F, FICHERO_SMS, OpenMode.Random, OpenAccess.ReadWrite, OpenShare.Shared, Len(SMS))

      ' The first record's Typo decides the type for the whole list. An empty file leaves
      ' Tipo_Dato as it was.
      If (LOF(F) / Len(SMS)) > 0 Then
        FileGet(F, SMS, 1)
        Tipo_Dato = SMS.Typo.Trim().ToUpper
      End If

      Select Case UCase(Tipo_Dato)

        '-------  CLIENTES -----------------------------------------------------------
        Case "CLIENTE"

          '     F I C H E R O   C L I E N T E S
          ''      ABRIR EL FICHERO DE CLIENTES --------------
          FICHERO1 = CStr(DIRECTORIO_SERVIDOR + "\Data\Clientes01.dat")

          SEP = FreeFile()
          FileClose(SEP)
          FileOpen(SEP, FICHERO1, OpenMode.Random, OpenAccess.ReadWrite, OpenShare.Shared, Len(CLIE))

          '-------------------------------------------------
          '          P R O G R E S S   B A R  -- V I U --
          '-------------------------------------------------
          Me.ProgressBarControl1.Properties.Minimum = 0
          Me.ProgressBarControl1.Properties.Maximum = 100

          Dim I10, I20, I30 As Int64
          ' One progress step every I10 records. For example, 1000 records give I10 = 10, reaching
          ' position 100. With fewer than 100 records I10 would be 0, so it is raised to 1 and the
          ' maximum becomes the record count, e.g. 40 records give 40 steps of 1.
          I10 = Int(LOF(F) / Len(SMS) / 100)
          I20 = 0
          I30 = 0

          If I10 = 0 Then
            I10 = 1
            Me.ProgressBarControl1.Properties.Maximum = LOF(F) / Len(SMS)
          End If
          Me.ProgressBarControl1.Position = 0
          Me.ProgressBarControl1.Refresh()
          Application.DoEvents()

          CNTR5 = 0

          For Z = 1 To (LOF(F) / Len(SMS))

            FileGet(F, SMS, Z)
            ' For clients, the record number is characters 1 to 6 of Numero. For example,
            ' "000012000045" gives client 12.
            N1 = Val(Mid(SMS.Numero, 1, 6))
            ' Entries whose number is 0, non-numeric or past the end of the client file are
            ' skipped. In the client case, only these in-range entries advance the progress bar.
            If N1 > 0 And N1 <= LOF(SEP) / Len(CLIE) Then

              I20 = I20 + 1
              If I20 = I10 Then
                I20 = 0
                I30 = I30 + 1
                Me.ProgressBarControl1.Position = I30
                Me.ProgressBarControl1.Refresh()
                Application.DoEvents()
              End If

              FileGet(SEP, CLIE, N1)
              N1 = Val(Mid(SMS.Numero, 1, 6))

              If N1 > 0 And N1 <= LOF(SEP) / Len(CLIE) Then
                FileGet(SEP, CLIE, N1)

                ' CNTR5 is the index of the row just added. Sorting is switched on only after the
                ' loop, so while the list is unsorted the new row sits at that index.
                ListView1.Items.Add(Trim(CLIE.Nombre_Apellidos))
                ListView1.Items(CNTR5).SubItems.Add(Limpia_Telefono(Trim(CLIE.Movil)))
                ListView1.Items(CNTR5).SubItems.Add("")
                ListView1.Items(CNTR5).SubItems.Add(N1.ToString.Trim)
                '
                CNTR5 = CNTR5 + 1


                CNT_CLIENTES = CNT_CLIENTES + 1
                ' The with-mobile count checks the trimmed raw field, not the cleaned number shown
                ' in the row.
                If Not (Trim(CLIE.Movil) = "") Then CNT_CLIENTES_CON_MOVIL = CNT_CLIENTES_CON_MOVIL + 1
              End If
            End If
          Next
          FileClose(SEP)
          '--------- C L I E N T E S -------------

        Case "PROPIETARIO"

          ' In the owner case the list is cleared before filling, so CNTR5 starting at 0 matches
          ' the first added row.
          ListView1.Items.Clear()

          '         F I C H E R O   P R O P I E T A R I O 
          FICHERO2 = CStr(DIRECTORIO_SERVIDOR & CStr("\Data\Propietarios01.dat"))

          V1 = FreeFile()
          FileClose(V1)
          FileOpen(V1, FICHERO2, OpenMode.Random, OpenAccess.ReadWrite, OpenShare.Shared, Len(CLI))

          '--------------------------------------------------
          '    P R O G R E S S   B A R  -- P R O P I E T
          Me.ProgressBarControl1.Properties.Minimum = 0
          Me.ProgressBarControl1.Properties.Maximum = 100
          Dim I11, I21, I31 As Int64
          I11 = Int(LOF(F) / Len(SMS) / 100)
          I21 = 0
          I31 = 0

          If I11 = 0 Then
            I11 = 1
            Me.ProgressBarControl1.Properties.Maximum = LOF(F) / Len(SMS)
          End If
          Me.ProgressBarControl1.Position = 0
          Me.ProgressBarControl1.Refresh()
          Application.DoEvents()

          CNTR5 = 0

          For Z = 1 To (LOF(F) / Len(SMS))

            '-------------------------------------------------
            '    P R O G R E S S   B A R  -- P R O P I E T
            I21 = I21 + 1
            If I21 = I11 Then
              I21 = 0
              I31 = I31 + 1
              Me.ProgressBarControl1.Position = I31
              Me.ProgressBarControl1.Refresh()
              Application.DoEvents()
            End If
            '--------------------------------------------------

            FileGet(F, SMS, Z)

            ' For owners, the record number is characters 7 to 12 of Numero. For example,
            ' "000012000045" gives owner 45.
            N1 = Val(Mid(SMS.Numero, 7, 6))


            If N1 > 0 And N1 <= LOF(V1) / Len(CLI) Then

              FileGet(V1, CLI, N1)

              ListView1.Items.Add(Trim(CLI.Nombre_Apellidos))
              ListView1.Items(CNTR5).SubItems.Add(Limpia_Telefono(Trim(CLI.Movil)))
              ListView1.Items(CNTR5).SubItems.Add("")
              ListView1.Items(CNTR5).SubItems.Add(N1.ToString.Trim)
              CNTR5 = CNTR5 + 1


              CNT_CLIENTES = CNT_CLIENTES + 1
              If Not (Trim(CLI.Movil) = "") Then CNT_CLIENTES_CON_MOVIL = CNT_CLIENTES_CON_MOVIL + 1

            End If
          Next
          FileClose(V1)

          ' Shows how many owners were listed and how many have a non-empty mobile field.
          Label5.Text = "Numero de Propietarios en la Lista : " & Trim(Str(CNT_CLIENTES)) & _
                        "     /     Numero de Propietarios con MOVIL en la Lista : " & Trim(Str(CNT_CLIENTES_CON_MOVIL))
      End Select

      FileClose(F)
      '----------------
      ' ordena los elementos de la lista
      Me.ListView1.Sorting = SortOrder.Ascending


    End If


    '-------P R O P I E T A R I O   O   V E N D E D O R -----------
  End Sub

  ''' <summary>
  ''' Strips separators so the number can be sent as plain digits. "612 34-56.78" becomes
  ''' "612345678", while characters such as "+" or parentheses are kept as they are.
  ''' </summary>
  Private Function Limpia_Telefono(Telefono As String) As String
    Dim M As String
    M = Trim(Telefono)
    ' Each Replace uses binary compare with count -1, so every occurrence of the character is
    ' removed.
    M = Replace(M, ".", "", 1, -1, vbBinaryCompare)
    M = Replace(M, ",", "", 1, -1, vbBinaryCompare)
    M = Replace(M, ".", "", 1, -1, vbBinaryCompare)
    M = Replace(M, " ", "", 1, -1, vbBinaryCompare)
    M = Replace(M, "/", "", 1, -1, vbBinaryCompare)
    M = Replace(M, "\", "", 1, -1, vbBinaryCompare)
    M = Replace(M, ";", "", 1, -1, vbBinaryCompare)
    M = Replace(M, "-", "", 1, -1, vbBinaryCompare)
    M = Replace(M, "*", "", 1, -1, vbBinaryCompare)
    Limpia_Telefono = M
  End Function


  Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
    ' The timer is disabled before loading, so the list is loaded once each time the timer is
    ' enabled.
    Timer1.Enabled = False
    Carga_Lista_Seleccionada()
  End Sub

  Private Sub ListView1_ColumnClick(sender As Object, e As ColumnClickEventArgs) Handles ListView1.ColumnClick
    Desactiva_Seleccion = True
    ' Each header click alternates between ascending and descending order on the item text.
    If Me.ListView1.Sorting <> SortOrder.Ascending Then
      Me.ListView1.Sorting = SortOrder.Ascending
    Else
      Me.ListView1.Sorting = SortOrder.Descending
    End If
    Desactiva_Seleccion = False
  End Sub

  Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click

    '      CAMBIO DE ESTADO DEL BOTON DE SELECCION
    '-----------------------------------------------------
    If Trim(Button4.Text) = CStr("Seleccionar todos los Clientes con Movil") Then

      Desactiva_Seleccion = True

      For I = 0 To ListView1.Items.Count - 1
        ' Column 1 holds the cleaned mobile number, so only rows with a non-empty number are
        ' selected; the rest are deselected.
        If LimpiaCaracteres(ListView1.Items(I).SubItems(1).Text).Trim <> "" Then
          ListView1.Items(I).Selected = True
        Else
          ListView1.Items(I).Selected = False
        End If
      Next
      Desactiva_Seleccion = False

      ' The flag suppressed the per-row recount, so a single count runs here once the loop is
      ' done.
      Cuenta_Elementos_Seleccionados()
      Button4.Text = "Quitar Selección"

    Else

      Desactiva_Seleccion = True

      For I = 0 To ListView1.Items.Count - 1
        ListView1.Items(I).Selected = False
      Next

      Desactiva_Seleccion = False

      Cuenta_Elementos_Seleccionados()
      Button4.Text = "Seleccionar todos los Clientes con Movil"
    End If
    '--------------------------------------------------------------------------------------

  End Sub


  Private Sub ListView1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListView1.SelectedIndexChanged

    If Desactiva_Seleccion = True Then Exit Sub
    Cuenta_Elementos_Seleccionados()

  End Sub

  ''' <summary>
  ''' Counts selected rows into the shared counter and shows it. The count turns red when it is
  ''' larger than the stored balance; for example, 12 selected with 10 available is red.
  ''' </summary>
  Private Sub Cuenta_Elementos_Seleccionados()

    Numero_de_SMS_Seleccionados_por_el_Cliente = 0

    For I = 0 To ListView1.Items.Count - 1
      If ListView1.Items.Item(I).Selected = True Then
        Numero_de_SMS_Seleccionados_por_el_Cliente = Numero_de_SMS_Seleccionados_por_el_Cliente + 1
      End If
    Next

    If Numero_de_SMS_Seleccionados_por_el_Cliente > Numero_de_SMS_Disponibles_para_el_Cliente Then
      Label_Seleccionados.ForeColor = Color.Red
    Else
      Label_Seleccionados.ForeColor = Color.Blue
    End If

    Label_Seleccionados.Text = "Seleccionados " & Trim(Str(Numero_de_SMS_Seleccionados_por_el_Cliente))

    '---------------------------------------------------------
  End Sub

  Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
    ' Deleting needs a selected template, whose name is sent to the cloud service.
    If ListView2.SelectedItems.Count < 1 Then
      MsgBox("Seleccione primero un modelo de mensaje en la lista inferior", _
       MsgBoxStyle.Information, "No se ha seleccionado ningún mensaje")
      Exit Sub
    End If

    Dim Modelo_SMS, I As Integer, V As String, NUMERO As String

    I = ListView2.SelectedItems(0).Index()

    V = ListView2.Items(I).Text
    NUMERO = CStr("<") + UCase(Trim(ListView2.Items(I).Text)) + ">"

    ' DefaultButton2 makes No the default, so pressing Enter keeps the template.
    If MsgBox(CStr("¿Realmente desea borrar el modelo de mensaje ") + _
              NUMERO + _
              CStr("?"), MsgBoxStyle.DefaultButton2 Or MsgBoxStyle.YesNo, "Borrar Mensaje") = MsgBoxResult.No Then Exit Sub

    Dim ACCESO As New Service_Cloud_SMS.Service_SMS
    ACCESO.Url = URL_Servicios_SMS

    Nombre_SMS_Seleccionado = ListView2.Items(I).Text

    Dim EST, RESULTADO As String
    EST = Calcula_Nueva_Clave_OJO_Segurity_Online(PEDIDO_NUMERO, CLAVE_PEDIDO)

    ' The reply is not inspected. The boxes are cleared and the list reloaded, so a template that
    ' is still listed afterwards was not deleted.
    RESULTADO = ACCESO.Borrar_Modelo_SMS(PEDIDO_NUMERO, _
                                         EST, _
                                         "D", _
                                         Nombre_SMS_Seleccionado)

    TextBox_DE.Text = ""
    TextBox_AL.Text = ""
    TextBox_Mensaje_SMS.Text = ""

    Actualiza_Lista_de_SMS_CLOUD()


  End Sub

  Private Sub Button13_Click(sender As Object, e As EventArgs) Handles Button13.Click


  End Sub

  '-----RECARGAR DATOS CLIENTE---------'
  '------------------------------------'
  Sub Compositor_de_SMS_con_Datos(ByVal N1 As Int64, TipoDato As String)

    ' Loads the chosen client or owner record by number and replaces each known placeholder in the
    ' message box with that record's trimmed field. It expects the box to hold the template again,
    ' since it edits the box text in place.
    Dim FICHERO_SMS, FICHERO1, FICHERO2, Descripcion As String
    Dim CLI As Estructura_Propietario01, ARCH_SMS As Integer, DATO As String
    Dim CLIE As Estructura_Clientes01
    Dim S, SEXO, F, F1, R As Integer


    FICHERO1 = CStr(DIRECTORIO_SERVIDOR & CStr("\Data\Clientes01.dat"))
    FICHERO2 = CStr(DIRECTORIO_SERVIDOR & CStr("\Data\Propietarios01.dat"))

    ' The type is normalised here, so callers may pass it in any case or with spaces.
    TipoDato = TipoDato.Trim().ToUpper

    Select Case TipoDato

      Case "CLIENTE"

        S = FreeFile()
        FileClose(S)
        FileOpen(S, FICHERO1, OpenMode.Random, OpenAccess.ReadWrite, OpenShare.Shared, Len(CLIE))
        ' A number outside the file leaves the structure unread. Its fields are then empty, and
        ' placeholders become empty text.
        If (N1 > 0) And (N1 <= LOF(S) / Len(CLIE)) Then
          FileGet(S, CLIE, N1)
        End If


      Case "PROPIETARIO"

        SEXO = FreeFile()
        FileClose(SEXO)
        FileOpen(SEXO, FICHERO2, OpenMode.Random, OpenAccess.ReadWrite, OpenShare.Shared, Len(CLI))
        If (N1 > 0) And (N1 <= LOF(SEXO) / Len(CLI)) Then
          FileGet(SEXO, CLI, N1)
        End If

    End Select


    '        PERSONALIZACION CODIGOS SMS
    '-------------------------------------------------------------
    '           R E T O R N O    F E C H A 
    Descripcion = "< FECHA >"
    ' "< FECHA >" is replaced by today's date in the system's short date format, whatever the
    ' record type.
    If InStr(TextBox_Mensaje_SMS.Text, Descripcion, CompareMethod.Text) <> 0 Then
      TextBox_Mensaje_SMS.Text = Replace(TextBox_Mensaje_SMS.Text, _
                                                Descripcion, _
                                                Now.ToShortDateString, 1, -1, vbBinaryCompare)
    End If
    '-------------------------------------------------
    Descripcion = "/*/Nombre y Apellido_______________________/"
    ' Placeholders must match the template text exactly, including the run of underscores. Each
    ' check only replaces a placeholder that is present.
    If InStr(TextBox_Mensaje_SMS.Text, Descripcion, CompareMethod.Text) <> 0 Then
      Select Case TipoDato
        Case "CLIENTE"
          TextBox_Mensaje_SMS.Text = Replace(TextBox_Mensaje_SMS.Text, Descripcion, Trim(CLIE.Nombre_Apellidos), 1, -1, vbBinaryCompare)
        Case "PROPIETARIO"
          TextBox_Mensaje_SMS.Text = Replace(TextBox_Mensaje_SMS.Text, Descripcion, Trim(CLI.Nombre_Apellidos), 1, -1, vbBinaryCompare)
      End Select
    End If

    Descripcion = "/*/Direccion______________________/"
    If InStr(TextBox_Mensaje_SMS.Text, Descripcion, CompareMethod.Text) <> 0 Then
      Select Case TipoDato
        Case "CLIENTE"
          TextBox_Mensaje_SMS.Text = Replace(TextBox_Mensaje_SMS.Text, Descripcion, Trim(CLIE.Dirección), 1, -1, vbBinaryCompare)
        Case "PROPIETARIO"
          TextBox_Mensaje_SMS.Text = Replace(TextBox_Mensaje_SMS.Text, Descripcion, Trim(CLI.Dirección), 1, -1, vbBinaryCompare)
      End Select
    End If

    Descripcion = "/*/Poblacion_________________/"
    If InStr(TextBox_Mensaje_SMS.Text, Descripcion, CompareMethod.Text) <> 0 Then
      Select Case TipoDato
        Case "CLIENTE"
          TextBox_Mensaje_SMS.Text = Replace(TextBox_Mensaje_SMS.Text, Descripcion, Trim(CLIE.Población), 1, -1, vbBinaryCompare)
        Case "PROPIETARIO"
          TextBox_Mensaje_SMS.Text = Replace(TextBox_Mensaje_SMS.Text, Descripcion, Trim(CLI.Población), 1, -1, vbBinaryCompare)
      End Select
    End If


    Descripcion = "/*/Provincia____________/"
    If InStr(TextBox_Mensaje_SMS.Text, Descripcion, CompareMethod.Text) <> 0 Then
      Select Case TipoDato
        Case "CLIENTE"
          TextBox_Mensaje_SMS.Text = Replace(TextBox_Mensaje_SMS.Text, Descripcion, Trim(CLIE.Provincia), 1, -1, vbBinaryCompare)
        Case "PROPIETARIO"
          TextBox_Mensaje_SMS.Text = Replace(TextBox_Mensaje_SMS.Text, Descripcion, Trim(CLI.Provincia), 1, -1, vbBinaryCompare)
      End Select
    End If

    Descripcion = "/*/Telefono__/"
    If InStr(TextBox_Mensaje_SMS.Text, Descripcion, CompareMethod.Text) <> 0 Then
      Select Case TipoDato
        Case "CLIENTE"
          TextBox_Mensaje_SMS.Text = Replace(TextBox_Mensaje_SMS.Text, Descripcion, Trim(CLIE.Teléfono), 1, -1, vbBinaryCompare)
        Case "PROPIETARIO"
          TextBox_Mensaje_SMS.Text = Replace(TextBox_Mensaje_SMS.Text, Descripcion, Trim(CLI.Teléfono), 1, -1, vbBinaryCompare)
      End Select
    End If

    Descripcion = "/*/C.P./"
    If InStr(TextBox_Mensaje_SMS.Text, Descripcion, CompareMethod.Text) <> 0 Then
      Select Case TipoDato
        Case "CLIENTE"
          TextBox_Mensaje_SMS.Text = Replace(TextBox_Mensaje_SMS.Text, Descripcion, Trim(CLIE.Codigo_Postal), 1, -1, vbBinaryCompare)
        Case "PROPIETARIO"
          TextBox_Mensaje_SMS.Text = Replace(TextBox_Mensaje_SMS.Text, Descripcion, Trim(CLI.Codigo_Postal), 1, -1, vbBinaryCompare)
      End Select
    End If


    Descripcion = "/*/N.I.F.__/"
    If InStr(TextBox_Mensaje_SMS.Text, Descripcion, CompareMethod.Text) <> 0 Then
      Select Case TipoDato
        Case "CLIENTE"
          TextBox_Mensaje_SMS.Text = Replace(TextBox_Mensaje_SMS.Text, Descripcion, Trim(CLIE.Nif), 1, -1, vbBinaryCompare)
        Case "PROPIETARIO"
          TextBox_Mensaje_SMS.Text = Replace(TextBox_Mensaje_SMS.Text, Descripcion, Trim(CLI.Nif), 1, -1, vbBinaryCompare)
      End Select
    End If

    Descripcion = "/*/Número de cuenta___/"
    If InStr(TextBox_Mensaje_SMS.Text, Descripcion, CompareMethod.Text) <> 0 Then
      Select Case TipoDato
        Case "CLIENTE"
          ' Clients use Cuenta_Corriente and owners use Cuenta_Corriente_Cuenta for the
          ' account-number placeholder.
          TextBox_Mensaje_SMS.Text = Replace(TextBox_Mensaje_SMS.Text, Descripcion, Trim(CLIE.Cuenta_Corriente), 1, -1, vbBinaryCompare)
        Case "PROPIETARIO"
          TextBox_Mensaje_SMS.Text = Replace(TextBox_Mensaje_SMS.Text, Descripcion, Trim(CLI.Cuenta_Corriente_Cuenta), 1, -1, vbBinaryCompare)
      End Select
    End If


    ' The refresh lets the filled-in text show before the send button asks for confirmation.
    TextBox_Mensaje_SMS.Refresh()

    ' Both channels are closed; only the one matching the type was opened above.
    FileClose(S)
    FileClose(SEXO)


  End Sub

#Region "SUSTITUCION DE <..> EN EL MENSAJE SMS POR DATOS INMOBILIARIA "

  '   SUSTITUCION DE CODIGOS SMS POR DATOS INMOBILIARIA
  '------------------------------------------------------
  Public Sub Compositor_Datos_Inmobiliaria()

  End Sub
#End Region

  '-   C O N V I E R T E   D A T O   P E S E T A -> E U R O
  '-----------------------------------------------------------
  Function CONVERTIR_PARA_TEXT_12(ByVal T As String) As String
    ' Any runtime error inside the function is skipped rather than raised.
    On Error Resume Next
    Dim V1 As Double, V2 As String
    V1 = Val(T)
    ' Divides the numeric value of T by EURO. For example, T = "3000" with EURO = 2 gives 1500,
    ' formatted with the culture's separators as 1,500.00 and left-padded to 12 characters.
    V1 = V1 / EURO
    V2 = Format(V1, "##,###,##0.00")
    Dim V3 As String
    V3 = Trim(V2)
    CONVERTIR_PARA_TEXT_12 = V3.PadLeft(12)
    On Error GoTo 0
  End Function
  '----------------------------------------------------


#Region "RUTINAS DE CONTROL DEL SMS"

#Region "CONSUMO S M S"
  '   C O N S U M O   D E   S M S 
  '--------------------------------------------------
  Private Sub Consume_un_SMS()

    ' Charges one SMS to the customer's account after a successful send.
    Dim ACCESO As New Service_Control_SMS.Service_SMS
    Dim Resultado As String
    Dim PEDIDO_NUMERO, CLAVE_PEDIDO, SMSS As String
    PEDIDO_NUMERO = Variables_Globales.PEDIDO_NUMERO
    CLAVE_PEDIDO = Calcula_Nueva_Clave_OJO_Segurity_Online(PEDIDO_NUMERO, Variables_Globales.CLAVE_PEDIDO)
    SMSS = "1"
    ' The count "1" is sent as text, and the reply is written unchanged into both balance labels.
    Resultado = ACCESO.Consume_SMS(PEDIDO_NUMERO, CLAVE_PEDIDO, SMSS)

    '-----------------------------------------------------------
    Label_SMS_Disponibles.Text = Resultado
    Label_SMS_tenemos.Text = Resultado

  End Sub
#End Region

#Region "GUARDA S M S "
  Private Sub Guarda_un_SMS()

    ' Records the recipient and the final message text with the account service after a successful
    ' send.
    Dim ACCESO As New Service_Control_SMS.Service_SMS
    Dim Resultado As String
    Dim PEDIDO_NUMERO, CLAVE_PEDIDO, SMSS As String
    PEDIDO_NUMERO = Variables_Globales.PEDIDO_NUMERO
    CLAVE_PEDIDO = Calcula_Nueva_Clave_OJO_Segurity_Online(PEDIDO_NUMERO, Variables_Globales.CLAVE_PEDIDO)
    SMSS = "1"

    ' TextBox_AL and the message box still hold this recipient's number and filled-in text at this
    ' point, because the send button restores the template only afterwards.
    Resultado = ACCESO.Guarda_SMS(PEDIDO_NUMERO, _
                                  CLAVE_PEDIDO, _
                                  Trim(TextBox_AL.Text), _
                                  Trim(TextBox_Mensaje_SMS.Text))

    '-----------------------------------------------------------

  End Sub
#End Region

#End Region

  Private Sub Button15_Click(sender As Object, e As EventArgs) Handles Button15.Click
    ' Opens the form's default instance without waiting.
    Editor_Web.Show()
  End Sub

  Private Sub Button14_Click(sender As Object, e As EventArgs) Handles Button14.Click
    ' Opens the package form on demand, the same form the send button opens when a purchase needs
    ' the user to decide.
    Alta_Paquetes_SMS.Show()
  End Sub

  Private Sub Envio_SMS_Paint(sender As Object, e As PaintEventArgs) Handles MyBase.Paint

  End Sub

#Region "VERIFICACION DE VERSIONES Y ADAPTACIÓN DE LAS SENTENCIAS"


#End Region

  Private Sub PictureBox2_Click(sender As Object, e As EventArgs) Handles PictureBox2.Click
    ' Shows this module's version and the host application version it requires.
    MsgBox("Versión : " + Version_Modulo.Version + _
           Chr(13) + Chr(13) + _
           "Requiere Euro Agent Titanium, Versión: 8.466 o superior", _
           MsgBoxStyle.Information, "Información de Versiones")
  End Sub

#Region "MODELO INICIAL DE ENVIO DE SMS MODIFICADO PARA CAMBIO DE API"


  Private Sub xxx_Manda()
    ' MODELO DE LLAMADO

  End Sub

#End Region
End Class
