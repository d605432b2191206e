' Runs the program's main menu window. At start-up it either hands over to a pending upgrade and
' quits, or it prepares the local folders, loads the client logo and asks a web service for the
' server domain, from which it builds the FTP, web and service addresses. It then reads the user
' name, e-mail default, permissions and company settings from local random-access files into
' shared globals, which the tile click handlers and other forms check. Two timers run afterwards:
' one watches the alert flag files and opens the alerts list, and the other opens the update
' window once. Some buttons rewrite local record files into new files, and closing the window or
' clicking the close picture ends the whole process.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls

Imports System.Diagnostics

''' <summary>
''' Each tile click creates a fresh instance of its form and opens it with Show, so the menu stays
''' usable and several copies of the same form can be open at once.
''' </summary>
Public Class Menu_Principal

    ''' <summary>
    ''' End stops the whole process at once, so every form opened from the menu closes with it.
    ''' </summary>
    Private Sub Menu_Principal_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed

        End

    End Sub
    ''' <summary>
    ''' The start-up steps run in a fixed order because later steps read globals set by earlier
    ''' ones. The order is: upgrade check, folders, logo, server addresses, user name, e-mail
    ''' default, permissions, company data, property types, then the two timers.
    ''' </summary>
    Private Sub Menu_Principal_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim Cad_Salida As String
        Dim Array_Datos() As String

        Dim Objeto_Webservices As Servicio_Acceso_LorleTor.Service1_Lorletor

        Dim Proceso As Process
        Dim Fichero As System.IO.FileStream


        ' A pending upgrade takes over start-up. Processes named SINCRONIZADOR_LORLETOR are killed
        ' (name compared in upper case), the executable loses its NOINSTALADO_ prefix so the next
        ' start does not repeat this branch, it is launched, and the program ends before the menu
        ' is shown.
        If System.IO.File.Exists("C:\LorleTorCloud\NOINSTALADO_Upgrade_LorleTorCloud.exe") = True Then

            For Each Proceso In Process.GetProcesses

                If Proceso.ProcessName.ToString.ToUpper = "SINCRONIZADOR_LORLETOR" Then
                    Proceso.Kill()
                End If

            Next
            ' Rename throws if Upgrade_LorleTorCloud.exe already exists in that folder.
            Rename("C:\LorleTorCloud\NOINSTALADO_Upgrade_LorleTorCloud.exe", "C:\LorleTorCloud\Upgrade_LorleTorCloud.exe")
            Process.Start("C:\LorleTorCloud\Upgrade_LorleTorCloud.exe")
            System.Windows.Forms.Application.DoEvents()
            End
        End If

        BackColor = Color.FromArgb(240, 240, 240)

        ' Creates the C:\LorleTorCloud tree before the logo and flag files under it are checked.
        Crea_Carpetas_Lorletor()

        'LOGOTIPO PARA IMPRESIONES
        If System.IO.File.Exists("C:\LorleTorCloud\LOGOTIPO.JPG") = True Then
            ' The picture box gets a new Bitmap copied inside the Using block, so it keeps no link
            ' to the stream. Image.FromStream needs its stream open for the image's whole life,
            ' and this stream is closed just below.
            Fichero = New System.IO.FileStream("C:\LorleTorCloud\LOGOTIPO.JPG", IO.FileMode.Open, IO.FileAccess.Read)
            Using Imagen_Leida As Image = Image.FromStream(Fichero)
                Picture_LogoCliente.Image = New Bitmap(Imagen_Leida)
            End Using
            Fichero.Close()
        End If

        Objeto_Webservices = New Servicio_Acceso_LorleTor.Service1_Lorletor
        ' The web service is given the order number and a key computed from it. Its reply holds
        ' fields joined by "$&$", and only the first field, trimmed, is used below.
        Cad_Salida = Objeto_Webservices.Dominio_y_Ruta_Servidor_LorleTor(PEDIDO_NUMERO, Calcula_Nueva_Clave_OJO_Segurity_Online(PEDIDO_NUMERO, Clave_OJO(PEDIDO_NUMERO)))
        ' Split returns a single element for a reply with no separator, and a single empty element
        ' for an empty reply. Either way Array_Datos(0) exists.
        Array_Datos = Split(Cad_Salida, "$&$")
        DOMINIO_FTP = "ftp." & Trim(Array_Datos(0))
        DOMINIO_HTML = "www." & Trim(Array_Datos(0))
        URL_Servicios = "http://" & Trim(Array_Datos(0)) & "/Servicio_Web_LorleTor/service1.asmx"
        URL_Servicios_Fotos = "http://" & Trim(Array_Datos(0)) & "/Servicio_Web_LorleTor/Service_Fotos.asmx"
        URL_Servicios_Documentos = "http://" & Trim(Array_Datos(0)) & "/Servicio_Web_LorleTor/Service_Documentos.asmx"
        URL_Servicios_Videos = "http://" & Trim(Array_Datos(0)) & "/Servicio_Web_LorleTor/Service_Videos.asmx"

        '***********************************************************************
        Carga_Nombre_de_Usuario()
        ' This call must follow Carga_Nombre_de_Usuario, because the e-mail settings file name
        ' ends with Nombre_Usuario.
        Comprueba_Email()
        '***********************************************************************
        Carga_los_Permisos_Ext9()
        '***********************************************************************
        Carga_Datos_Inmobiliaria()
        ' The program's property types, which the clients' and properties' forms list.
        Gestion_Herramientas.Crea_Tipos_de_Inmuebles_del_Sistema()
        '***********************************************************************

        If System.IO.File.Exists("C:\LorleTorCloud\DatosLocales\Avisos_Alarma_DESPLEGAR.dat") Then
            ' A one-second first tick makes a waiting display flag open the alerts list almost at
            ' once. That tick then sets the interval back to 30 seconds.
            Timer_Revisa_Avisos.Interval = 1000
        Else
            Timer_Revisa_Avisos.Interval = 30000
        End If
        Timer_Revisa_Avisos.Enabled = True

        Button_CONTRATAR_DEMO.Visible = False
        Label_DEMO.Visible = False
        ' Demo controls show only for order numbers whose first two characters are "11" and only
        ' when DEMO_LorleTor is True. Both are hidden first so any other case leaves them off.
        If Mid(PEDIDO_NUMERO, 1, 2) = "11" And DEMO_LorleTor = True Then
            Button_CONTRATAR_DEMO.Visible = True
            Label_DEMO.Visible = True
        End If

        '***********************************************************************
        'BUSCADOR DE ACTUALIZACIONES
        '***********************************************************************
        Timer_Actualizacion.Enabled = True

    End Sub
    ''' <summary>
    ''' Reads record 1 of Registro\UserActual.usr under Ruta and stores its trimmed A20 field in the
    ''' Nombre_Usuario global. Later start-up steps use that global.
    ''' </summary>
    Sub Carga_Nombre_de_Usuario()

        Dim A20 As Estructura_A20
        Dim Laut As Integer
        Dim Nombre_Fichero As String

        Nombre_Fichero = Ruta & "Registro\UserActual.usr"
        ' The readers in this form follow one pattern: take a number from FreeFile, call FileClose
        ' on it, open in Random mode with the record length set to Len of the structure, read or
        ' write by 1-based record number, then close.
        Laut = FreeFile()
        FileClose(Laut)
        ' With the record length Len(A20), record 1 is the first Len(A20) bytes of the file.
        FileOpen(Laut, Nombre_Fichero, OpenMode.Random, OpenAccess.ReadWrite, OpenShare.Shared, Len(A20))
        FileGet(Laut, A20, 1)
        Nombre_Usuario = A20.A20.Trim
        FileClose(Laut)

    End Sub
    ''' <summary>
    ''' Fills New_Permisos_Cloud.posicion with 200 flags read from spaced records of
    ''' Registro\Ghhj.kjn and sets Es_el_Supervisor from a separate record. It then copies selected
    ''' positions into the Permisos_CLIENTES, Permisos_INMUEBLES, Permisos_PROPIETARIOS and
    ''' Permisos_OTROS fields that the click handlers check.
    ''' </summary>
    Sub Carga_los_Permisos_Ext9()

        Dim A As Estructura_A
        Dim Laut As Integer
        Dim Nombre_Fichero As String
        Dim Num_Permiso, Tope As Integer

        Nombre_Fichero = Ruta & "Registro\Ghhj.kjn"

        Laut = FreeFile()
        FileClose(Laut)
        FileOpen(Laut, Nombre_Fichero, OpenMode.Random, OpenAccess.ReadWrite, OpenShare.Shared, Len(A))
        ' New Boolean(200) gives indices 0 to 200. Index 0 stays False, and indices 1 to 200 match
        ' the loop's 200 reads.
        New_Permisos_Cloud.posicion = New Boolean(200) {}

        Num_Permiso = 0
        ' Permission n is read from record 10 * n - 5. For example, Tope 5 fills position 1, Tope
        ' 15 fills position 2 and Tope 1995 fills position 200, so the loop runs exactly 200
        ' times.
        For Tope = 5 To 2000 Step 10
            FileGet(Laut, A, Tope)
            Num_Permiso = Num_Permiso + 1
            ' Only an exact upper-case "S" grants a permission. A blank, a lower-case "s" or any
            ' other value gives False.
            If A.A.ToString = "S" Then
                New_Permisos_Cloud.posicion(Num_Permiso) = True
            Else
                New_Permisos_Cloud.posicion(Num_Permiso) = False
            End If
        Next

        ' Record 2006 lies after the last permission record (1995). It is compared with lower-case
        ' "s", so an upper-case "S" there leaves Es_el_Supervisor False.
        FileGet(Laut, A, 2006)
        If A.A = "s" Then
            Es_el_Supervisor = True
        Else
            Es_el_Supervisor = False
        End If
        FileClose(Laut)

        '***********************************************************************
        Permisos_CLIENTES.Acceso_a_Clientes_01 = New_Permisos_Cloud.posicion(1)
        ' The number at the end of each field name is the position it reads, e.g. _02 reads
        ' posicion(2) and _31 reads posicion(31). Positions 3, 22 and 32 to 200 are loaded above
        ' but are not copied to any field here.
        Permisos_CLIENTES.Acceso_a_Borrar_un_Cliente_02 = New_Permisos_Cloud.posicion(2)
        Permisos_CLIENTES.Acceso_a_Notas_de_Clientes_04 = New_Permisos_Cloud.posicion(4)
        Permisos_CLIENTES.Acceso_a_Imprimir_Clientes_05 = New_Permisos_Cloud.posicion(5)
        Permisos_CLIENTES.Acceso_a_Grabar_Clientes_Existentes_06 = New_Permisos_Cloud.posicion(6)
        Permisos_CLIENTES.Acceso_a_Grabar_Clientes_Nuevos_07 = New_Permisos_Cloud.posicion(7)
        Permisos_CLIENTES.Acceso_a_Imprimir_Lista_de_Clientes_08 = New_Permisos_Cloud.posicion(8)
        '***********************************************************************
        Permisos_INMUEBLES.Acceso_a_Inmueble_09 = New_Permisos_Cloud.posicion(9)
        Permisos_INMUEBLES.Acceso_a_Borrar_un_Inmueble_10 = New_Permisos_Cloud.posicion(10)
        Permisos_INMUEBLES.Acceso_a_Fotos_de_Inmuebles_11 = New_Permisos_Cloud.posicion(11)
        Permisos_INMUEBLES.Acceso_a_Documentos_de_Inmuebles_12 = New_Permisos_Cloud.posicion(12)
        Permisos_INMUEBLES.Acceso_a_Videos_de_Inmuebles_13 = New_Permisos_Cloud.posicion(13)
        Permisos_INMUEBLES.Acceso_a_Notas_de_Inmuebles_14 = New_Permisos_Cloud.posicion(14)
        Permisos_INMUEBLES.Acceso_a_Imprimir_Inmuebles_15 = New_Permisos_Cloud.posicion(15)
        Permisos_INMUEBLES.Acceso_a_Grabar_Inmuebles_Existentes_16 = New_Permisos_Cloud.posicion(16)
        Permisos_INMUEBLES.Acceso_a_Grabar_Inmuebles_Nuevos_17 = New_Permisos_Cloud.posicion(17)
        Permisos_INMUEBLES.Acceso_a_Imprimir_Lista_de_Inmuebles_18 = New_Permisos_Cloud.posicion(18)
        Permisos_INMUEBLES.Acceso_a_Comisiones_de_Inmuebles_19 = New_Permisos_Cloud.posicion(19)
        '***********************************************************************
        Permisos_PROPIETARIOS.Acceso_a_Propietarios_20 = New_Permisos_Cloud.posicion(20)
        Permisos_PROPIETARIOS.Acceso_a_Borrar_un_Propietario_21 = New_Permisos_Cloud.posicion(21)
        Permisos_PROPIETARIOS.Acceso_a_Notas_de_Propietarios_23 = New_Permisos_Cloud.posicion(23)
        Permisos_PROPIETARIOS.Acceso_a_Imprimir_Propietarios_24 = New_Permisos_Cloud.posicion(24)
        Permisos_PROPIETARIOS.Acceso_a_Grabar_Propietarios_Existentes_25 = New_Permisos_Cloud.posicion(25)
        Permisos_PROPIETARIOS.Acceso_a_Grabar_Propietarios_Nuevos_26 = New_Permisos_Cloud.posicion(26)
        Permisos_PROPIETARIOS.Acceso_a_Imprimir_Lista_de_Propietarios_27 = New_Permisos_Cloud.posicion(27)
        '***********************************************************************
        Permisos_OTROS.Acceso_a_Estadísticas_28 = New_Permisos_Cloud.posicion(28)
        Permisos_OTROS.Acceso_a_Folletos_Publicitarios_29 = New_Permisos_Cloud.posicion(29)
        Permisos_OTROS.Acceso_a_Agenda_del_Servidor_30 = New_Permisos_Cloud.posicion(30)
        Permisos_OTROS.Acceso_a_Herramientas_31 = New_Permisos_Cloud.posicion(31)


    End Sub
    ''' <summary>
    ''' Sets EMail_Por_Defecto from record 1 of the user's e-mail settings file. The result is True
    ''' when the file is missing or empty. Otherwise it is True only when PorDefecto is exactly
    ''' "SI".
    ''' </summary>
    Private Sub Comprueba_Email()

        Dim ConfiguracionEmails As Estructura_ConfiguracionEMail
        Dim Laut As Integer
        Dim Nombre_Fichero As String

        ' The user name is appended with no separator. For user "U1" the name is RUTA_LOCAL &
        ' "\Data\ConfiguracionEmailsU1.dat".
        Nombre_Fichero = RUTA_LOCAL & "\Data\ConfiguracionEmails" & Nombre_Usuario & ".dat"

        If System.IO.File.Exists(Nombre_Fichero) = True Then

            Laut = FreeFile()
            FileClose(Laut)

            FileOpen(Laut, Nombre_Fichero, OpenMode.Random, OpenAccess.ReadWrite, OpenShare.Shared, Len(ConfiguracionEmails))
            ' LOF divided by the record length is above zero for any non-empty file, so even a
            ' file shorter than one full record goes on to read record 1.
            If LOF(Laut) / Len(ConfiguracionEmails) > 0 Then

                FileGet(Laut, ConfiguracionEmails, 1)
                If ConfiguracionEmails.PorDefecto = "SI" Then
                    EMail_Por_Defecto = True
                Else
                    EMail_Por_Defecto = False
                End If

            Else
                EMail_Por_Defecto = True
            End If
            FileClose(Laut)

        Else
            EMail_Por_Defecto = True
        End If

    End Sub
    ''' <summary>
    ''' Reads record 1 of Data\DatosInmobiliaria.dat under RUTA_LOCAL and sets
    ''' Utiliza_REFERENCIA_INMOBILIARIA_Automatica, which is True only for an exact "SI".
    ''' </summary>
    Private Sub Carga_Datos_Inmobiliaria()

        Dim Inmobiliaria_Datos As Estructura_Inmobiliaria_Datos
        Dim Laut As Integer
        Dim Nombre_Fichero As String

        Nombre_Fichero = RUTA_LOCAL & "\Data\DatosInmobiliaria.dat"
        Laut = FreeFile()
        FileClose(Laut)
        FileOpen(Laut, Nombre_Fichero, OpenMode.Random, OpenAccess.ReadWrite, OpenShare.Shared, Len(Inmobiliaria_Datos))
        FileGet(Laut, Inmobiliaria_Datos, 1)
        If Inmobiliaria_Datos.Referencia_Inmobiliaria_Automática = "SI" Then
            Utiliza_REFERENCIA_INMOBILIARIA_Automatica = True
        Else
            Utiliza_REFERENCIA_INMOBILIARIA_Automatica = False
        End If
        FileClose()

    End Sub
    ''' <summary>
    ''' Each folder is created only when missing, and folders that already exist are left as they
    ''' are with their contents. Parents are listed before their subfolders, although
    ''' CreateDirectory would also create a missing parent.
    ''' </summary>
    Private Sub Crea_Carpetas_Lorletor()

        Dim Nueva_Carpeta As String = ""

        '***********************************************************************
        ' CREA SI HACE FALTA LA CARPETA  C:\LorleTorCloud
        '***********************************************************************

        Nueva_Carpeta = "C:\LorleTorCloud"
        If System.IO.Directory.Exists(Nueva_Carpeta) = False Then
            System.IO.Directory.CreateDirectory(Nueva_Carpeta)
        End If

        Nueva_Carpeta = "C:\LorleTorCloud\Data"
        If System.IO.Directory.Exists(Nueva_Carpeta) = False Then
            System.IO.Directory.CreateDirectory(Nueva_Carpeta)
        End If

        Nueva_Carpeta = "C:\LorleTorCloud\Data\Parametros"
        If System.IO.Directory.Exists(Nueva_Carpeta) = False Then
            System.IO.Directory.CreateDirectory(Nueva_Carpeta)
        End If

        Nueva_Carpeta = "C:\LorleTorCloud\Data\Referencias"
        If System.IO.Directory.Exists(Nueva_Carpeta) = False Then
            System.IO.Directory.CreateDirectory(Nueva_Carpeta)
        End If

        Nueva_Carpeta = "C:\LorleTorCloud\Agendas"
        If System.IO.Directory.Exists(Nueva_Carpeta) = False Then
            System.IO.Directory.CreateDirectory(Nueva_Carpeta)
        End If

        Nueva_Carpeta = "C:\LorleTorCloud\Documentos"
        If System.IO.Directory.Exists(Nueva_Carpeta) = False Then
            System.IO.Directory.CreateDirectory(Nueva_Carpeta)
        End If

        Nueva_Carpeta = "C:\LorleTorCloud\Documentos\Scan"
        If System.IO.Directory.Exists(Nueva_Carpeta) = False Then
            System.IO.Directory.CreateDirectory(Nueva_Carpeta)
        End If

        Nueva_Carpeta = "C:\LorleTorCloud\Cartas"
        If System.IO.Directory.Exists(Nueva_Carpeta) = False Then
            System.IO.Directory.CreateDirectory(Nueva_Carpeta)
        End If

        Nueva_Carpeta = "C:\LorleTorCloud\Notas"
        If System.IO.Directory.Exists(Nueva_Carpeta) = False Then
            System.IO.Directory.CreateDirectory(Nueva_Carpeta)
        End If

        Nueva_Carpeta = "C:\LorleTorCloud\Registro"
        If System.IO.Directory.Exists(Nueva_Carpeta) = False Then
            System.IO.Directory.CreateDirectory(Nueva_Carpeta)
        End If

        Nueva_Carpeta = "C:\LorleTorCloud\Fotos"
        If System.IO.Directory.Exists(Nueva_Carpeta) = False Then
            System.IO.Directory.CreateDirectory(Nueva_Carpeta)
        End If

        Nueva_Carpeta = "C:\LorleTorCloud\Fotos\Scan"
        If System.IO.Directory.Exists(Nueva_Carpeta) = False Then
            System.IO.Directory.CreateDirectory(Nueva_Carpeta)
        End If

        Nueva_Carpeta = "C:\LorleTorCloud\Fotos\Miniaturas"
        If System.IO.Directory.Exists(Nueva_Carpeta) = False Then
            System.IO.Directory.CreateDirectory(Nueva_Carpeta)
        End If

        Nueva_Carpeta = "C:\LorleTorCloud\Videos"
        If System.IO.Directory.Exists(Nueva_Carpeta) = False Then
            System.IO.Directory.CreateDirectory(Nueva_Carpeta)
        End If

        Nueva_Carpeta = "C:\LorleTorCloud\Videos\Scan"
        If System.IO.Directory.Exists(Nueva_Carpeta) = False Then
            System.IO.Directory.CreateDirectory(Nueva_Carpeta)
        End If

        Nueva_Carpeta = "C:\LorleTorCloud\Contratos_Documentos"
        If System.IO.Directory.Exists(Nueva_Carpeta) = False Then
            System.IO.Directory.CreateDirectory(Nueva_Carpeta)
        End If

    End Sub

    ''' <summary>
    ''' Every tile swaps to its focused image on entry and back to its normal image on MouseLeave.
    ''' The Inmueble, Propietarios, Clientes, Herramientas, Estadisticas, Ventas and Alquiler tiles
    ''' enter on MouseHover, Agenda and Visita on MouseMove, and PictureBox1 and PictureBox_Avisos
    ''' on MouseEnter.
    ''' </summary>
    Private Sub Picture_Inmueble_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles Picture_Inmueble.MouseHover

        Picture_Inmueble.Image = My.Resources.Inmuebles_Enfocado

    End Sub
    Private Sub Picture_Inmueble_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Picture_Inmueble.MouseLeave

        Picture_Inmueble.Image = My.Resources.Inmuebles_Normal

    End Sub
    Private Sub Picture_Propietarios_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Picture_Propietarios.Click

        Dim Formulario_Instanciado As Gestión_Propietarios

        Formulario_Instanciado = New Gestión_Propietarios
        Formulario_Instanciado.StartPosition = FormStartPosition.CenterScreen
        Formulario_Instanciado.Show()

    End Sub
    Private Sub Picture_propietarios_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles Picture_Propietarios.MouseHover, Picture_Propietarios.MouseHover

        Picture_Propietarios.Image = My.Resources.Propietarios_Enfocado2

    End Sub
    Private Sub Picture_Propietarios_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Picture_Propietarios.MouseLeave

        Picture_Propietarios.Image = My.Resources.Propietarios_Normal

    End Sub
    Private Sub Picture_Clientes_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Picture_Clientes.Click

        Dim Formulario_Instanciado As Gestión_Clientes

        ' The flag comes from position 1 in Carga_los_Permisos_Ext9. When it is False the user
        ' gets a message and the handler returns before any form is created.
        If Permisos_CLIENTES.Acceso_a_Clientes_01 = False Then
            MsgBox("Usted no tiene permiso para acceder a este servicio", MsgBoxStyle.Information, "Permiso Restringido")
            Exit Sub
        End If

        Formulario_Instanciado = New Gestión_Clientes
        Formulario_Instanciado.StartPosition = FormStartPosition.CenterScreen
        Formulario_Instanciado.Show()

    End Sub
    Private Sub Picture_Clientes_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles Picture_Clientes.MouseHover

        Picture_Clientes.Image = My.Resources.Clientes_Enfocado

    End Sub
    Private Sub Picture_Clientes_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Picture_Clientes.MouseLeave

        Picture_Clientes.Image = My.Resources.Clientes_Normal

    End Sub
    Private Sub Picture_Herramientas_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Picture_Herramientas.Click

        Dim Formulario_Instanciado As Gestion_Herramientas

        Formulario_Instanciado = New Gestion_Herramientas
        Formulario_Instanciado.StartPosition = FormStartPosition.CenterScreen
        Formulario_Instanciado.Show()

    End Sub
    Private Sub Picture_Herramientas_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles Picture_Herramientas.MouseHover

        Picture_Herramientas.Image = My.Resources.Herramientas_Enfocado

    End Sub
    Private Sub Picture_Herramientas_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Picture_Herramientas.MouseLeave

        Picture_Herramientas.Image = My.Resources.Herramientas_Normal

    End Sub
    Private Sub Picture_Estadisticas_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Picture_Estadisticas.Click

        Dim Formulario_Instanciado As Gestion_estadisticas

        Formulario_Instanciado = New Gestion_estadisticas
        Formulario_Instanciado.StartPosition = FormStartPosition.CenterScreen
        Formulario_Instanciado.Show()

    End Sub
    Private Sub Picture_Estadisticas_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles Picture_Estadisticas.MouseHover

        Picture_Estadisticas.Image = My.Resources.Estadisticas_Enfocada

    End Sub
    Private Sub Picture_Estadisticas_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Picture_Estadisticas.MouseLeave

        Picture_Estadisticas.Image = My.Resources.Estadisticas_Normal

    End Sub
    Private Sub Picture_Ventas_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Picture_Ventas.Click

        Dim Formulario_Instanciado As Gestion_Ventas

        ' This tile is gated by the same client-access flag, position 1, as the clients tile.
        If Permisos_CLIENTES.Acceso_a_Clientes_01 = False Then
            MsgBox("Usted no tiene permiso para acceder a este servicio", MsgBoxStyle.Information, "Permiso Restringido")
            Exit Sub
        End If

        Formulario_Instanciado = New Gestion_Ventas
        Formulario_Instanciado.StartPosition = FormStartPosition.CenterScreen
        Formulario_Instanciado.Show()

    End Sub
    Private Sub Picture_Ventas_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles Picture_Ventas.MouseHover

        Picture_Ventas.Image = My.Resources.Ventas_Enfocado

    End Sub
    Private Sub Picture_Ventas_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Picture_Ventas.MouseLeave

        Picture_Ventas.Image = My.Resources.Ventas_Normal

    End Sub
    Private Sub Picture_Alquiler_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Picture_Alquiler.Click

        Dim Formulario_Instanciado As Gestion_Alquiler

        Formulario_Instanciado = New Gestion_Alquiler
        Formulario_Instanciado.StartPosition = FormStartPosition.CenterScreen
        Formulario_Instanciado.Show()

    End Sub
    Private Sub Picture_Alquiler_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles Picture_Alquiler.MouseHover

        Picture_Alquiler.Image = My.Resources.Alquileres_Enfocado

    End Sub
    Private Sub Picture_Alquiler_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Picture_Alquiler.MouseLeave

        Picture_Alquiler.Image = My.Resources.Alquileres_Normal

    End Sub
    Private Sub Picture_Inmueble_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Picture_Inmueble.Click

        Dim Formulario_Instanciado As Gestion_Inmuebles

        ' The property tile opens only when position 9 of the permission file was "S".
        If Permisos_INMUEBLES.Acceso_a_Inmueble_09 = False Then
            MsgBox("Usted no tiene permiso para acceder a este servicio", MsgBoxStyle.Information, "Permiso Restringido")
            Exit Sub
        End If

        Formulario_Instanciado = New Gestion_Inmuebles
        Formulario_Instanciado.StartPosition = FormStartPosition.CenterScreen
        Formulario_Instanciado.Show()

    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        Dim Formulario_Instanciado As EditorPublicidad

        ' No StartPosition is set here, so the editor opens wherever its own form settings place
        ' it.
        Formulario_Instanciado = New EditorPublicidad
        Formulario_Instanciado.Show()

    End Sub
    Private Sub PictureBox1_Click(ByVal sender As Object, ByVal e As System.EventArgs)

        frmAgenda.Show()

    End Sub
    ''' <summary>
    ''' Copies every record of Data\Inmuebles01.dat whose REFERENCIA is not blank into
    ''' Data\Inmuebles01_2.dat, numbering the kept records consecutively from 1.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

        Dim Inmuebles01 As Estructura_Inmueble01
        Dim Datos_Inmuebles01_2 As Estructura_Inmueble01

        Dim Ruta_Fichero_1, Ruta_Fichero_2_OLD As String
        Dim F1, F2 As Integer
        Dim Contador, Pos As Integer

        Inmuebles01 = New Estructura_Inmueble01
        Ruta_Fichero_1 = Ruta & "Data\Inmuebles01.dat"
        Datos_Inmuebles01_2 = New Estructura_Inmueble01
        Ruta_Fichero_2_OLD = Ruta & "Data\Inmuebles01_2.dat"

        F1 = FreeFile()
        FileClose(F1)
        FileOpen(F1, Ruta_Fichero_1, OpenMode.Random, OpenAccess.ReadWrite, OpenShare.Shared, Len(Inmuebles01))

        ' The target file is deleted first because writing records in Random mode never shortens a
        ' file. Without the delete, records from an earlier, longer copy would remain after the
        ' new last record.
        If System.IO.File.Exists(Ruta_Fichero_2_OLD) Then
            System.IO.File.Delete(Ruta_Fichero_2_OLD)
        End If

        F2 = FreeFile()
        FileClose(F2)
        FileOpen(F2, Ruta_Fichero_2_OLD, OpenMode.Random, OpenAccess.ReadWrite, OpenShare.Shared, Len(Datos_Inmuebles01_2))

        Contador = 0
        ' LOF divided by the record length is the number of records in the source file.
        For Pos = 1 To LOF(F1) / Len(Inmuebles01)
            FileGet(F1, Inmuebles01, Pos)

            ' A record is kept only if its REFERENCIA, after LimpiaCaracteres and Trim, is not
            ' empty. For example, with records 1, 2 and 3 where record 2 is blank, record 1 goes
            ' to 1 and record 3 goes to 2.
            If Trim(LimpiaCaracteres(Inmuebles01.REFERENCIA)) <> "" Then
                Contador = Contador + 1
                Datos_Inmuebles01_2 = Inmuebles01
                FilePut(F2, Datos_Inmuebles01_2, Contador)
            End If

        Next

        FileClose(F1)
        FileClose(F2)

    End Sub
    Private Sub Picture_Agenda_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Picture_Agenda.Click

        Dim Formulario_Instanciado As frmAgenda

        Formulario_Instanciado = New frmAgenda
        Formulario_Instanciado.StartPosition = FormStartPosition.CenterScreen
        Formulario_Instanciado.Show()

    End Sub
    Private Sub Picture_Agenda_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Picture_Agenda.MouseLeave

        Picture_Agenda.Image = My.Resources.Agenda_Normal

    End Sub
    Private Sub Picture_Agenda_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Picture_Agenda.MouseMove

        Picture_Agenda.Image = My.Resources.Agenda_Enfocado

    End Sub
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click

    End Sub
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click

        ' The window title shows the letter Calculo_Letra_NIF returns for the fixed input.
        Text = Modulo_Variables_Globales.Calculo_Letra_NIF("12.345.678")

    End Sub
    ''' <summary>
    ''' The close picture ends the process the same way closing the window does.
    ''' </summary>
    Private Sub PictureBox1_Click_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox1.Click

        End

    End Sub
    Private Sub PictureBox1_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox1.MouseEnter

        PictureBox1.Image = My.Resources.BotonCerrarEncima_3

    End Sub
    Private Sub PictureBox1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox1.MouseLeave

        PictureBox1.Image = My.Resources.BotonCerrar_3

    End Sub
    Private Sub Picture_Visita_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Picture_Visita.Click

        Dim Formulario_Instanciado As Gestion_Visitas

        Formulario_Instanciado = New Gestion_Visitas
        Formulario_Instanciado.StartPosition = FormStartPosition.CenterScreen
        Formulario_Instanciado.Show()

    End Sub
    Private Sub Picture_Visita_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Picture_Visita.MouseLeave

        Picture_Visita.Image = My.Resources.Visitas_Normal

    End Sub
    Private Sub Picture_Visita_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Picture_Visita.MouseMove

        Picture_Visita.Image = My.Resources.Visitas_Enfocado

    End Sub

    Public Sub Timer_Revisa_Avisos_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer_Revisa_Avisos.Tick

        ' The folder is made before the alarm mark is written, because WriteAllText fails when its
        ' folder is missing.
        If System.IO.Directory.Exists("C:\LorleTorCloud\DatosLocales") = False Then
            System.IO.Directory.CreateDirectory("C:\LorleTorCloud\DatosLocales")
        End If

        ' An alert of the cards that has fallen due marks Avisos_Alarma.dat; with none due the mark
        ' goes.
        If Citas_de_Visitas_y_Avisos().Exists(Function(Aviso) Aviso.Subject.Trim = "Aviso" And Aviso.StartTime <= Now) Then
            ' WriteAllText creates or overwrites an empty file, because only the file's presence
            ' is checked later. File.Delete below raises no error when the file is absent.
            System.IO.File.WriteAllText("C:\LorleTorCloud\DatosLocales\Avisos_Alarma.dat", "")
        Else
            System.IO.File.Delete("C:\LorleTorCloud\DatosLocales\Avisos_Alarma.dat")
        End If

        ' While Avisos_Alarma.dat exists, the first tick opens the Avisos_Lista window and sets
        ' Abre_los_Avisos_del_Dia, so later ticks don't open another.
        If System.IO.File.Exists("C:\LorleTorCloud\DatosLocales\Avisos_Alarma.dat") = True Then
            ' DoEvents lets pending window messages run before the alerts window may be created.
            System.Windows.Forms.Application.DoEvents()
            If Abre_los_Avisos_del_Dia = False Then
                Abre_los_Avisos_del_Dia = True
                Dim Formulario_Instanciado As Avisos_Lista
                Formulario_Instanciado = New Avisos_Lista
                Formulario_Instanciado.Show()
            End If
        End If

        ' A display flag is used up by renaming it, so it acts on one tick only. The interval goes
        ' back to 30 seconds, and a new alerts list opens every time this block runs. Setting
        ' Abre_los_Avisos_del_Dia to False lets the next tick that finds the alarm mark open
        ' another list.
        If System.IO.File.Exists("C:\LorleTorCloud\DatosLocales\Avisos_Alarma_DESPLEGAR.dat") = True Then

            Timer_Revisa_Avisos.Interval = 30000

            Rename("C:\LorleTorCloud\DatosLocales\Avisos_Alarma_DESPLEGAR.dat", "C:\LorleTorCloud\DatosLocales\Avisos_Alarma_DESPLEGAR2.dat")
            Dim Formulario_Instanciado As Avisos_Lista
            Formulario_Instanciado = New Avisos_Lista
            Abre_los_Avisos_del_Dia = False
            Formulario_Instanciado.Show()

        End If

    End Sub
    Private Sub PictureBox_Avisos_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox_Avisos.Click

        Dim Frm_Instanciado As Avisos_Lista

        ' Setting the flag stops the timer from opening another list for the alarm mark. It stays
        ' set until a display flag clears it in the timer handler.
        Abre_los_Avisos_del_Dia = True

        Frm_Instanciado = New Avisos_Lista
        Frm_Instanciado.StartPosition = FormStartPosition.CenterScreen
        Frm_Instanciado.Tag = ""
        Frm_Instanciado.Show()

    End Sub
    Private Sub PictureBox_Avisos_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox_Avisos.MouseEnter

        PictureBox_Avisos.Image = My.Resources.AvisoMenuEnfocado2

    End Sub
    Private Sub PictureBox_Avisos_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox_Avisos.MouseLeave

        PictureBox_Avisos.Image = My.Resources.AvisoMenuSinEnfocar2

    End Sub
    ''' <summary>
    ''' Writes a single record into Contratar_Demo.dat in the program's folder on C: and then ends
    ''' the program.
    ''' </summary>
    Private Sub Button_CONTRATAR_DEMO_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_CONTRATAR_DEMO.Click

        Dim A20 As Estructura_A20
        Dim Nombre_Fichero_Contrato As String
        Dim Fichero_Contrato As Integer

        ' The file is deleted first so that it holds only the record written below.
        Nombre_Fichero_Contrato = "C:\LorleTorCloud\Contratar_Demo.dat"
        If System.IO.File.Exists(Nombre_Fichero_Contrato) Then
            System.IO.File.Delete(Nombre_Fichero_Contrato)
        End If

        Fichero_Contrato = FreeFile()
        FileClose(Fichero_Contrato)

        FileOpen(Fichero_Contrato, Nombre_Fichero_Contrato, OpenMode.Random, OpenAccess.ReadWrite, OpenShare.Shared, Len(A20))
        ' "CONTRATAR DEMO" is 14 characters, so PadRight adds 6 spaces to reach 20.
        A20.A20 = "CONTRATAR DEMO".PadRight(20, " "c)
        FilePut(Fichero_Contrato, A20, 1)
        ' After the record is written and the file closed, the End below quits the program.
        FileClose(Fichero_Contrato)

        End

    End Sub
    Private Sub Timer_Actualizacion_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer_Actualizacion.Tick

        ' The timer disables itself first so its tick runs once and the update window is shown a
        ' single time.
        Timer_Actualizacion.Enabled = False

        Actualizacion.Show()

    End Sub

    Private Sub Picture_ImagenFondo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Picture_ImagenFondo.Click

    End Sub

    Private Sub Picture_LogoLamb_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Picture_LogoLamb.Click

        ' The title toggles. The short text becomes the text with the version, and any other
        ' title, including the version text, goes back to the short one.
        If Text.Trim = "LorleTor Cloud" Then
            Text = "LorleTor Cloud  ( V.1.028 ) "
        Else
            Text = "LorleTor Cloud"
        End If

    End Sub

    ''' <summary>
    ''' Rebuilds Modelos.dat as Modelos_New.dat. Each old record is kept whole in OLD01, and the
    ''' title and explanation boxes are added with fixed defaults.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click

        '********************************************************************************************
        'PROCEDIMIENTO PARA  ACTUALIZAR EL ARCHIVO DE MODELOS PUBLICITARIOS
        '********************************************************************************************


        Dim I As Integer
        Dim Modelo_OLD As Estructura_PaginaPublicitaria_OLD
        Dim Modelo_Transito As Estructura_PaginaPublicitaria_TRANSITO

        Dim Nombre_Fichero_OLD, Nombre_Fichero_NEW As String
        Dim Zfichero_OLD, Zfichero_NEW As Integer

        '***************************************************
        Nombre_Fichero_OLD = "C:\LorleTorCloud\ModeloPublicitarios\Modelos.dat"

        Zfichero_OLD = FreeFile()
        FileClose(Zfichero_OLD)
        FileOpen(Zfichero_OLD, Nombre_Fichero_OLD, OpenMode.Random, OpenAccess.ReadWrite, OpenShare.Shared, Len(Modelo_OLD))

        '************************************************
        Nombre_Fichero_NEW = "C:\LorleTorCloud\ModeloPublicitarios\Modelos_New.dat"

        Zfichero_NEW = FreeFile()
        FileClose(Zfichero_NEW)
        FileOpen(Zfichero_NEW, Nombre_Fichero_NEW, OpenMode.Random, OpenAccess.ReadWrite, OpenShare.Shared, Len(Modelo_Transito))


        For I = 1 To LOF(Zfichero_OLD) / Len(Modelo_OLD)

            FileGet(Zfichero_OLD, Modelo_OLD, I)
            Modelo_Transito.OLD01 = Modelo_OLD

            ' Both new boxes start 50 by 50 at position 0,0, visible, with black text on white.
            Modelo_Transito.Publicidad_Esplicacion_Folleto_BackColor = Color.White
            Modelo_Transito.Publicidad_Esplicacion_Folleto_ForeColor = Color.Black
            Modelo_Transito.Publicidad_Esplicacion_Folleto_H = 50
            ' " ".PadRight(500) gives 500 spaces for the explanation text, and the title text
            ' below gets 100 spaces.
            Modelo_Transito.Publicidad_Esplicacion_Folleto_Text = " ".PadRight(500, " "c)
            Modelo_Transito.Publicidad_Esplicacion_Folleto_Visible = True
            Modelo_Transito.Publicidad_Esplicacion_Folleto_W = 50
            Modelo_Transito.Publicidad_Esplicacion_Folleto_X = 0
            Modelo_Transito.Publicidad_Esplicacion_Folleto_Y = 0

            Modelo_Transito.Publicidad_Titulo_Folleto_BackColor = Color.White
            Modelo_Transito.Publicidad_Titulo_Folleto_ForeColor = Color.Black
            Modelo_Transito.Publicidad_Titulo_Folleto_H = 50
            Modelo_Transito.Publicidad_Titulo_Folleto_Text = " ".PadRight(100, " "c)
            Modelo_Transito.Publicidad_Titulo_Folleto_Visible = True
            Modelo_Transito.Publicidad_Titulo_Folleto_W = 50
            Modelo_Transito.Publicidad_Titulo_Folleto_X = 0
            Modelo_Transito.Publicidad_Titulo_Folleto_Y = 0

            FilePut(Zfichero_NEW, Modelo_Transito, I)

        Next

        FileClose(Zfichero_OLD)
        FileClose(Zfichero_NEW)

    End Sub

End Class
