' Keeps the local sub-agent data files in step with the cloud agent and serves the tunnel window's
' menu. A one-time conversion renames ten SubAgentesN2.dat random-access files to names with a 0
' after SubAgentes. It pads each renamed file to the record count of SubAgentes01.dat, creates any
' of the seventeen target files that is missing, and then notifies the sync web service. The menu
' handlers open or close the window, centre the key-change form, and drive a supervisor panel
' whose buttons read and write users' permissions and sub-agents through the access service. Every
' web call passes a key from Calcula_Nueva_Clave_OJO_Segurity_Online built on PEDIDO_NUMERO and
' Clave_OJO(PEDIDO_NUMERO), and Timer2 writes a heartbeat into Msg\Msg.Msg and watches it for
' sign-in requests.
Option Strict Off
Option Explicit On


Imports System.Web.Services.Protocols
Imports DevExpress.XtraCharts

Partial Public Class Tunel_de_Sincronización
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Declared WithEvents so that Cerrar_Click can attach to its Click through a Handles clause.
    ''' </summary>
    Friend WithEvents Cerrar As System.Windows.Forms.ToolStripMenuItem

    ''' <summary>
    ''' The three guards below make this return at once when the old file 1 is gone or a converted
    ''' file already exists, so calling it again after a run does nothing. Every file it writes
    ''' holds SubAgentes02_Estructura records, one per record of SubAgentes01.dat. Only once all
    ''' seventeen files are in place does it call the web service.
    ''' </summary>
    Private Sub Chequea_Nuevos_Ficheros_SubAgentesNN2()
        Dim NumL As Long
        Dim NumTotalReg As Long

        Dim RegistroDBCaja As New SubAgentes01_Estructura
        Dim RegistroDB As New SubAgentes02_Estructura

        Dim Clave_OJO_Sgur_OnLine As String
        Dim Servicio_Web As Servicios_WebCloud.Service1

        Dim FicheroNuevo As String
        Dim FicheroAntiguo As String

        Dim NumFichL As Integer


        '*** Si no existe el fichero "SubAgentes02.dat" salimos
        If System.IO.File.Exists("C:\RenraNix_Cloud\Data\SubAgentes02.dat") = False Then
            Exit Sub
        End If

        '*** Si existe el fichero "SubAgentes002.dat", es que ya se ha actualizado, salimos
        If System.IO.File.Exists("C:\RenraNix_Cloud\Data\SubAgentes002.dat") Then
            Exit Sub
        End If

        '*** Si existe el fichero "SubAgentes162.dat", es que ya se ha actualizado, salimos
        If System.IO.File.Exists("C:\RenraNix_Cloud\Data\SubAgentes162.dat") Then
            ' SubAgentes162.dat is the last file this method creates, so its presence marks a run
            ' that reached the end.
            Exit Sub
        End If


        ' The number just handed out by FreeFile is closed first so nothing is left open on it.
        ' Opening in Random mode creates SubAgentes01.dat when absent, which then gives zero
        ' records and zero-length new files.
        NumFichL = FreeFile()
        FileClose(NumFichL)
        FileOpen(NumFichL, "C:\RenraNix_Cloud\Data\SubAgentes01.dat", OpenMode.Random, OpenAccess.ReadWrite, OpenShare.Shared, Len(RegistroDBCaja))
        ' The division gives a Double that Option Strict Off rounds, halves to even, when stored
        ' in the Long. For example, 1,050,000 bytes of 10,000-byte records give 105, while 10.5
        ' records would give 10 and 11.5 would give 12.
        NumTotalReg = LOF(NumFichL) / Len(RegistroDBCaja)
        FileClose(NumFichL)


        '*** Fichero 1  ***
        FicheroAntiguo = "C:\RenraNix_Cloud\Data\SubAgentes02.dat"
        FicheroNuevo = "C:\RenraNix_Cloud\Data\SubAgentes002.dat"

        If System.IO.File.Exists(FicheroAntiguo) Then

            '*** Fichero Antiguo existe
            If System.IO.File.Exists(FicheroNuevo) Then
            Else
                ' The rename comes first, so once file 1 is renamed the method's first guard stops
                ' any later run. Records already in the file keep their content; only missing ones
                ' are appended.
                Rename(FicheroAntiguo, FicheroNuevo)

                NumFichL = FreeFile()
                FileClose(NumFichL)
                ' Opened with the length of SubAgentes02_Estructura, the same record size the
                ' padding below writes.
                FileOpen(NumFichL, FicheroNuevo, OpenMode.Random, OpenAccess.ReadWrite, OpenShare.Shared, Len(RegistroDB))

                ' Appends from the first record past the current end up to NumTotalReg. With 40
                ' records present and NumTotalReg 50, records 41 to 50 are written; a file already
                ' holding 50 or more is left as it is, because the start exceeds the end.
                For NumL = LOF(NumFichL) / Len(RegistroDB) + 1 To NumTotalReg
                    ' Only PORCEN_NEW2 is set, to 30000 spaces; the other fields keep the values
                    ' RegistroDB had when created, so every padding record is identical.
                    RegistroDB.PORCEN_NEW2 = " ".PadRight(30000, " ")
                    FilePut(NumFichL, RegistroDB, NumL)
                Next

                FileClose(NumFichL)
            End If

        Else
            '*** Fichero Antiguo No existe
            Crea_Fichero_SubAgentesNN2_Vacio(FicheroNuevo, NumTotalReg)
        End If


        '*** Fichero 2  ***
        FicheroAntiguo = "C:\RenraNix_Cloud\Data\SubAgentes12.dat"
        ' Fichero 2 to Fichero 10 repeat the steps of Fichero 1, each with its own old name and a
        ' new name that inserts a 0 after SubAgentes.
        FicheroNuevo = "C:\RenraNix_Cloud\Data\SubAgentes012.dat"

        If System.IO.File.Exists(FicheroAntiguo) Then

            '*** Fichero Antiguo existe
            If System.IO.File.Exists(FicheroNuevo) Then
            Else
                Rename(FicheroAntiguo, FicheroNuevo)

                NumFichL = FreeFile()
                FileClose(NumFichL)
                FileOpen(NumFichL, FicheroNuevo, OpenMode.Random, OpenAccess.ReadWrite, OpenShare.Shared, Len(RegistroDB))

                For NumL = LOF(NumFichL) / Len(RegistroDB) + 1 To NumTotalReg
                    RegistroDB.PORCEN_NEW2 = " ".PadRight(30000, " ")
                    FilePut(NumFichL, RegistroDB, NumL)
                Next

                FileClose(NumFichL)
            End If

        Else
            '*** Fichero Antiguo No existe
            Crea_Fichero_SubAgentesNN2_Vacio(FicheroNuevo, NumTotalReg)
        End If


        '*** Fichero 3  ***
        FicheroAntiguo = "C:\RenraNix_Cloud\Data\SubAgentes22.dat"
        FicheroNuevo = "C:\RenraNix_Cloud\Data\SubAgentes022.dat"

        If System.IO.File.Exists(FicheroAntiguo) Then

            '*** Fichero Antiguo existe
            If System.IO.File.Exists(FicheroNuevo) Then
            Else
                Rename(FicheroAntiguo, FicheroNuevo)

                NumFichL = FreeFile()
                FileClose(NumFichL)
                FileOpen(NumFichL, FicheroNuevo, OpenMode.Random, OpenAccess.ReadWrite, OpenShare.Shared, Len(RegistroDB))

                For NumL = LOF(NumFichL) / Len(RegistroDB) + 1 To NumTotalReg
                    RegistroDB.PORCEN_NEW2 = " ".PadRight(30000, " ")
                    FilePut(NumFichL, RegistroDB, NumL)
                Next

                FileClose(NumFichL)
            End If

        Else
            '*** Fichero Antiguo No existe
            Crea_Fichero_SubAgentesNN2_Vacio(FicheroNuevo, NumTotalReg)
        End If


        '*** Fichero 4  ***
        FicheroAntiguo = "C:\RenraNix_Cloud\Data\SubAgentes32.dat"
        FicheroNuevo = "C:\RenraNix_Cloud\Data\SubAgentes032.dat"

        If System.IO.File.Exists(FicheroAntiguo) Then

            '*** Fichero Antiguo existe
            If System.IO.File.Exists(FicheroNuevo) Then
            Else
                Rename(FicheroAntiguo, FicheroNuevo)

                NumFichL = FreeFile()
                FileClose(NumFichL)
                FileOpen(NumFichL, FicheroNuevo, OpenMode.Random, OpenAccess.ReadWrite, OpenShare.Shared, Len(RegistroDB))

                For NumL = LOF(NumFichL) / Len(RegistroDB) + 1 To NumTotalReg
                    RegistroDB.PORCEN_NEW2 = " ".PadRight(30000, " ")
                    FilePut(NumFichL, RegistroDB, NumL)
                Next

                FileClose(NumFichL)
            End If

        Else
            '*** Fichero Antiguo No existe
            Crea_Fichero_SubAgentesNN2_Vacio(FicheroNuevo, NumTotalReg)
        End If


        '*** Fichero 5  ***
        FicheroAntiguo = "C:\RenraNix_Cloud\Data\SubAgentes42.dat"
        FicheroNuevo = "C:\RenraNix_Cloud\Data\SubAgentes042.dat"

        If System.IO.File.Exists(FicheroAntiguo) Then

            '*** Fichero Antiguo existe
            If System.IO.File.Exists(FicheroNuevo) Then
            Else
                Rename(FicheroAntiguo, FicheroNuevo)

                NumFichL = FreeFile()
                FileClose(NumFichL)
                FileOpen(NumFichL, FicheroNuevo, OpenMode.Random, OpenAccess.ReadWrite, OpenShare.Shared, Len(RegistroDB))

                For NumL = LOF(NumFichL) / Len(RegistroDB) + 1 To NumTotalReg
                    RegistroDB.PORCEN_NEW2 = " ".PadRight(30000, " ")
                    FilePut(NumFichL, RegistroDB, NumL)
                Next

                FileClose(NumFichL)
            End If

        Else
            '*** Fichero Antiguo No existe
            Crea_Fichero_SubAgentesNN2_Vacio(FicheroNuevo, NumTotalReg)
        End If


        '*** Fichero 6  ***
        FicheroAntiguo = "C:\RenraNix_Cloud\Data\SubAgentes52.dat"
        FicheroNuevo = "C:\RenraNix_Cloud\Data\SubAgentes052.dat"

        If System.IO.File.Exists(FicheroAntiguo) Then

            '*** Fichero Antiguo existe
            If System.IO.File.Exists(FicheroNuevo) Then
            Else
                Rename(FicheroAntiguo, FicheroNuevo)

                NumFichL = FreeFile()
                FileClose(NumFichL)
                FileOpen(NumFichL, FicheroNuevo, OpenMode.Random, OpenAccess.ReadWrite, OpenShare.Shared, Len(RegistroDB))

                For NumL = LOF(NumFichL) / Len(RegistroDB) + 1 To NumTotalReg
                    RegistroDB.PORCEN_NEW2 = " ".PadRight(30000, " ")
                    FilePut(NumFichL, RegistroDB, NumL)
                Next

                FileClose(NumFichL)
            End If

        Else
            '*** Fichero Antiguo No existe
            Crea_Fichero_SubAgentesNN2_Vacio(FicheroNuevo, NumTotalReg)
        End If


        '*** Fichero 7  ***
        FicheroAntiguo = "C:\RenraNix_Cloud\Data\SubAgentes62.dat"
        FicheroNuevo = "C:\RenraNix_Cloud\Data\SubAgentes062.dat"

        If System.IO.File.Exists(FicheroAntiguo) Then

            '*** Fichero Antiguo existe
            If System.IO.File.Exists(FicheroNuevo) Then
            Else
                Rename(FicheroAntiguo, FicheroNuevo)

                NumFichL = FreeFile()
                FileClose(NumFichL)
                FileOpen(NumFichL, FicheroNuevo, OpenMode.Random, OpenAccess.ReadWrite, OpenShare.Shared, Len(RegistroDB))

                For NumL = LOF(NumFichL) / Len(RegistroDB) + 1 To NumTotalReg
                    RegistroDB.PORCEN_NEW2 = " ".PadRight(30000, " ")
                    FilePut(NumFichL, RegistroDB, NumL)
                Next

                FileClose(NumFichL)
            End If

        Else
            '*** Fichero Antiguo No existe
            Crea_Fichero_SubAgentesNN2_Vacio(FicheroNuevo, NumTotalReg)
        End If


        '*** Fichero 8  ***
        FicheroAntiguo = "C:\RenraNix_Cloud\Data\SubAgentes72.dat"
        FicheroNuevo = "C:\RenraNix_Cloud\Data\SubAgentes072.dat"

        If System.IO.File.Exists(FicheroAntiguo) Then

            '*** Fichero Antiguo existe
            If System.IO.File.Exists(FicheroNuevo) Then
            Else
                Rename(FicheroAntiguo, FicheroNuevo)

                NumFichL = FreeFile()
                FileClose(NumFichL)
                FileOpen(NumFichL, FicheroNuevo, OpenMode.Random, OpenAccess.ReadWrite, OpenShare.Shared, Len(RegistroDB))

                For NumL = LOF(NumFichL) / Len(RegistroDB) + 1 To NumTotalReg
                    RegistroDB.PORCEN_NEW2 = " ".PadRight(30000, " ")
                    FilePut(NumFichL, RegistroDB, NumL)
                Next

                FileClose(NumFichL)
            End If

        Else
            '*** Fichero Antiguo No existe
            Crea_Fichero_SubAgentesNN2_Vacio(FicheroNuevo, NumTotalReg)
        End If


        '*** Fichero 9  ***
        FicheroAntiguo = "C:\RenraNix_Cloud\Data\SubAgentes82.dat"
        FicheroNuevo = "C:\RenraNix_Cloud\Data\SubAgentes082.dat"

        If System.IO.File.Exists(FicheroAntiguo) Then

            '*** Fichero Antiguo existe
            If System.IO.File.Exists(FicheroNuevo) Then
            Else
                Rename(FicheroAntiguo, FicheroNuevo)

                NumFichL = FreeFile()
                FileClose(NumFichL)
                FileOpen(NumFichL, FicheroNuevo, OpenMode.Random, OpenAccess.ReadWrite, OpenShare.Shared, Len(RegistroDB))

                For NumL = LOF(NumFichL) / Len(RegistroDB) + 1 To NumTotalReg
                    RegistroDB.PORCEN_NEW2 = " ".PadRight(30000, " ")
                    FilePut(NumFichL, RegistroDB, NumL)
                Next

                FileClose(NumFichL)
            End If

        Else
            '*** Fichero Antiguo No existe
            Crea_Fichero_SubAgentesNN2_Vacio(FicheroNuevo, NumTotalReg)
        End If


        '*** Fichero 10  ***
        FicheroAntiguo = "C:\RenraNix_Cloud\Data\SubAgentes92.dat"
        FicheroNuevo = "C:\RenraNix_Cloud\Data\SubAgentes092.dat"

        If System.IO.File.Exists(FicheroAntiguo) Then

            '*** Fichero Antiguo existe
            If System.IO.File.Exists(FicheroNuevo) Then
            Else
                Rename(FicheroAntiguo, FicheroNuevo)

                NumFichL = FreeFile()
                FileClose(NumFichL)
                FileOpen(NumFichL, FicheroNuevo, OpenMode.Random, OpenAccess.ReadWrite, OpenShare.Shared, Len(RegistroDB))

                For NumL = LOF(NumFichL) / Len(RegistroDB) + 1 To NumTotalReg
                    RegistroDB.PORCEN_NEW2 = " ".PadRight(30000, " ")
                    FilePut(NumFichL, RegistroDB, NumL)
                Next

                FileClose(NumFichL)
            End If

        Else
            '*** Fichero Antiguo No existe
            Crea_Fichero_SubAgentesNN2_Vacio(FicheroNuevo, NumTotalReg)
        End If


        '*** Fichero 11  ***
        FicheroNuevo = "C:\RenraNix_Cloud\Data\SubAgentes102.dat"

        ' Files 11 to 17 have no earlier name. Each is created blank with NumTotalReg records when
        ' absent, and an existing one is not padded or otherwise touched.
        If System.IO.File.Exists(FicheroNuevo) Then
        Else
            Crea_Fichero_SubAgentesNN2_Vacio(FicheroNuevo, NumTotalReg)
        End If


        '*** Fichero 12  ***
        FicheroNuevo = "C:\RenraNix_Cloud\Data\SubAgentes112.dat"

        If System.IO.File.Exists(FicheroNuevo) Then
        Else
            Crea_Fichero_SubAgentesNN2_Vacio(FicheroNuevo, NumTotalReg)
        End If


        '*** Fichero 13  ***
        FicheroNuevo = "C:\RenraNix_Cloud\Data\SubAgentes122.dat"

        If System.IO.File.Exists(FicheroNuevo) Then
        Else
            Crea_Fichero_SubAgentesNN2_Vacio(FicheroNuevo, NumTotalReg)
        End If


        '*** Fichero 14  ***
        FicheroNuevo = "C:\RenraNix_Cloud\Data\SubAgentes132.dat"

        If System.IO.File.Exists(FicheroNuevo) Then
        Else
            Crea_Fichero_SubAgentesNN2_Vacio(FicheroNuevo, NumTotalReg)
        End If


        '*** Fichero 15  ***
        FicheroNuevo = "C:\RenraNix_Cloud\Data\SubAgentes142.dat"

        If System.IO.File.Exists(FicheroNuevo) Then
        Else
            Crea_Fichero_SubAgentesNN2_Vacio(FicheroNuevo, NumTotalReg)
        End If


        '*** Fichero 16  ***
        FicheroNuevo = "C:\RenraNix_Cloud\Data\SubAgentes152.dat"

        If System.IO.File.Exists(FicheroNuevo) Then
        Else
            Crea_Fichero_SubAgentesNN2_Vacio(FicheroNuevo, NumTotalReg)
        End If


        '*** Fichero 17  ***
        FicheroNuevo = "C:\RenraNix_Cloud\Data\SubAgentes162.dat"

        If System.IO.File.Exists(FicheroNuevo) Then
        Else
            Crea_Fichero_SubAgentesNN2_Vacio(FicheroNuevo, NumTotalReg)
        End If


        '*** LLamo A Crear Fichero NN2 ***
        Clave_OJO_Sgur_OnLine = Calcula_Nueva_Clave_OJO_Segurity_Online(PEDIDO_NUMERO, Clave_OJO(PEDIDO_NUMERO))
        ' Reached only after all seventeen files exist, and later runs return at the guards, so
        ' the service hears of each conversion once. The 60000-millisecond timeout gives the call
        ' one minute, and an exception from it leaves the method with the files already converted.
        Servicio_Web = New Servicios_WebCloud.Service1
        Servicio_Web.Url = URL_Servicios
        Servicio_Web.Timeout = 60000
        Servicio_Web.Chequea_Nuevos_Ficheros_SubAgentesNN2(PEDIDO_NUMERO, Clave_OJO_Sgur_OnLine, _
        "D")
    End Sub


    ''' <summary>
    ''' Writes blank SubAgentes02_Estructura records numbered 1 to NumL into NombreFichero; the
    ''' Random open creates the file when absent. With NumL zero no record is written and the file
    ''' is left at zero length. On an existing file, records 1 to NumL are overwritten with blanks
    ''' and any beyond them are kept.
    ''' </summary>
    Private Sub Crea_Fichero_SubAgentesNN2_Vacio(ByVal NombreFichero As String, ByVal NumL As Long)
        '*** El fichero ya no existe  ***

        Dim NumFichL As Integer
        Dim NumReg As Long

        Dim RegistroDB As New SubAgentes02_Estructura


        ' Closing the fresh FreeFile number before opening leaves no earlier file attached to it.
        NumFichL = FreeFile()
        FileClose(NumFichL)
        FileOpen(NumFichL, NombreFichero, OpenMode.Random, OpenAccess.ReadWrite, OpenShare.Shared, Len(RegistroDB))

        ' Each record gets PORCEN_NEW2 as 30000 spaces and its other fields as a new structure
        ' leaves them, the same record Chequea_Nuevos_Ficheros_SubAgentesNN2 uses for padding.
        For NumReg = 1 To NumL
            '*** PUT FICHERO Nuevo ***
            RegistroDB.PORCEN_NEW2 = " ".PadRight(30000, " ")

            '*** Put Fichero Nuevo ***
            FilePut(NumFichL, RegistroDB, NumReg)
        Next

        FileClose(NumFichL)
    End Sub

    ''' <summary>
    ''' Shows the form in the top-left corner and sets Ventana_Abierta, which the closing logic
    ''' reads to tell an opened window. Permisos_Click calls this directly to bring the window up
    ''' before filling its panel.
    ''' </summary>
    Private Sub Abrir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Abrir.Click
        '*** Abrimos la Ventana
        Me.WindowState = FormWindowState.Normal
        ' A top-level form's Location is in screen coordinates, so (0, 0) is the primary screen's
        ' upper-left corner.
        Dim Posi As New Point(0, 0)
        Me.Location = Posi
        Me.Show()

        ' Set once the form is shown; Cerrar_Click clears it again before closing.
        Ventana_Abierta = True
        ' Set again after Show, so the state is Normal once the form is on screen.
        Me.WindowState = FormWindowState.Normal

    End Sub

    Private Sub Cerrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cerrar.Click
        '*** Salida Fuerza Tunel Selección
        Dim Reply As Integer


        ' DefaultButton2 makes No the default, so pressing Enter keeps the agent running; only Yes
        ' goes on.
        Reply = MsgBox("¿Desea realmente cerrar el Tuner de Agent Cloud ?." & Chr(13) & _
        Chr(13), MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, _
        "Cerrar Tunel Agent Cloud")

        If Reply = MsgBoxResult.Yes Then

            '*** Actualizar Permisos ***
            If My.Computer.FileSystem.DirectoryExists("C:\RenraNix_Cloud\Data") Then
                Dim aDirInfo As System.IO.DirectoryInfo = My.Computer.FileSystem.GetDirectoryInfo("C:\RenraNix_Cloud\Data")
                ' Assigning Attributes replaces the whole set, so ReadOnly and Hidden become the
                ' folder's only flags. Each of the five folders is changed only if it exists, and
                ' their contents are not touched.
                aDirInfo.Attributes = System.IO.FileAttributes.ReadOnly Or System.IO.FileAttributes.Hidden
            End If
            If My.Computer.FileSystem.DirectoryExists("C:\RenraNix_Cloud\Otros") Then
                Dim aDirInfo As System.IO.DirectoryInfo = My.Computer.FileSystem.GetDirectoryInfo("C:\RenraNix_Cloud\Otros")
                aDirInfo.Attributes = System.IO.FileAttributes.ReadOnly Or System.IO.FileAttributes.Hidden
            End If
            If My.Computer.FileSystem.DirectoryExists("C:\RenraNix_Cloud\Cartas") Then
                Dim aDirInfo As System.IO.DirectoryInfo = My.Computer.FileSystem.GetDirectoryInfo("C:\RenraNix_Cloud\Cartas")
                aDirInfo.Attributes = System.IO.FileAttributes.ReadOnly Or System.IO.FileAttributes.Hidden
            End If
            If My.Computer.FileSystem.DirectoryExists("C:\RenraNix_Cloud\Documentos") Then
                Dim aDirInfo As System.IO.DirectoryInfo = My.Computer.FileSystem.GetDirectoryInfo("C:\RenraNix_Cloud\Documentos")
                aDirInfo.Attributes = System.IO.FileAttributes.ReadOnly Or System.IO.FileAttributes.Hidden
            End If
            If My.Computer.FileSystem.DirectoryExists("C:\RenraNix_Cloud\Registro") Then
                Dim aDirInfo As System.IO.DirectoryInfo = My.Computer.FileSystem.GetDirectoryInfo("C:\RenraNix_Cloud\Registro")
                aDirInfo.Attributes = System.IO.FileAttributes.ReadOnly Or System.IO.FileAttributes.Hidden
            End If


            '*** Salida Usuario ***
            Dim Clave_OJO_Sgur_OnLine As String
            ' Sign-out goes through the access service with a fresh key and the connected user's
            ' name and password, before the icon and window are removed.
            Dim Servicio_Web_Acceso As New Servicios_Acceso_WebCloud.Service1


            '*** Segurity OnLine ***
            Clave_OJO_Sgur_OnLine = Calcula_Nueva_Clave_OJO_Segurity_Online(PEDIDO_NUMERO, Clave_OJO(PEDIDO_NUMERO))
            Dim Salida As String = Servicio_Web_Acceso.Salida_Usuario(PEDIDO_NUMERO, Clave_OJO_Sgur_OnLine, Usr_Conectado, Psw_Conectado)

            '*** Borrar Icono
            NotifyIcon1.Visible = False
            ' Hiding the icon before the reference is dropped takes it out of the notification
            ' area straight away.
            NotifyIcon1 = Nothing
            ContextMenuStrip1 = Nothing


            '*** Cerrar Ventana ***
            ' With the window opened, FormClosing would only hide it: the agent closes for good.
            Ventana_Abierta = False
            Me.Close()

        End If

    End Sub

    ''' <summary>
    ''' Shows the key-change form modeless and then centres it in the primary screen's working area.
    ''' </summary>
    Private Sub Claves_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Claves.Click
        Cambio_Claves.Show()

        Dim ScreenSizePX As Rectangle = Screen.PrimaryScreen.WorkingArea
        ' The offset uses the key form's size. For example, a 1920 x 1040 working area and an 800
        ' x 600 form give (560, 220).
        Dim Posi As New Point(ScreenSizePX.Width / 2 - Cambio_Claves.Width / 2, _
                              Screen.PrimaryScreen.WorkingArea.Height / 2 - Cambio_Claves.Height / 2)
        ' Under Option Strict Off the Double results are rounded to whole pixels, halves to even.
        ' A 1921-pixel-wide area and an 800-pixel form give 560.5, stored as 560.
        Cambio_Claves.Location = Posi

    End Sub

    ''' <summary>
    ''' The tunnel's periodic work. Record 1 of Msg\Msg.Msg carries the heartbeat by which the client
    ''' program knows the tunnel runs (older than 3 seconds means stopped); record 3 its request:
    ''' PETICION asks for the sign-in of a client program that has just started, answered with
    ''' DENTRO by Entrada2. The LED shows green while the tunnel answers, yellow while a request
    ''' waits, grey when the file cannot be written.
    ''' </summary>
    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        Dim Nfl As Integer
        Dim Msg As Estructura_Msg

        ' The file is opened and closed within each tick, with shared access, so another process
        ' can hold Msg.Msg open at the same time.
        Nfl = FreeFile()
        Try
            FileClose(Nfl)
            FileOpen(Nfl, DIRECTORIO_LOCAL & "\Msg\Msg.Msg", OpenMode.Random, OpenAccess.ReadWrite, OpenShare.Shared, Len(Msg))
            ' Now is padded to 25 characters and Mensaje is blanked, so record 1 carries only a
            ' fresh time each tick.
            Msg.DiaHora = CStr(Now).PadRight(25, " ")
            Msg.Mensaje = " ".PadRight(100, " ")
            FilePut(Nfl, Msg, 1)
            ' Record 3 is read in the same open; record 2 is not touched here.
            FileGet(Nfl, Msg, 3)
            FileClose(Nfl)
        Catch Ex As Exception
            ' The number is closed here too, so a failing tick does not leave the file open for
            ' the next one; the LED turns grey and the request check is skipped.
            FileClose(Nfl)
            Picture_Led.Image = Pict_LedGris.Image
            Exit Sub
        End Try

        ' Trim drops the padding, so a 100-character field holding PETICION matches.
        If Trim(Msg.Mensaje) = "PETICION" Then
            Picture_Led.Image = Pict_LedAmarillo.Image
            ' Record 3 keeps PETICION until something else rewrites it. While Entrada2 is on
            ' screen, later ticks only keep the LED yellow instead of logging the request and
            ' showing the form again.
            If Entrada2.Visible = False Then
                ListBox3.Items.Add(CStr(Now) & "  Petición de acceso")
                Entrada2.Show()
            End If
        Else
            ' Any other content of record 3, blanks included, counts as no pending request.
            Picture_Led.Image = Pict_LedVerde.Image
        End If
    End Sub

    ''' <summary>
    ''' Supervisor: the window opens on the users' permissions panel, with the cloud's users listed.
    ''' </summary>
    Private Sub Permisos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Permisos.Click
        ' One key is computed for the whole list request.
        Dim Servicio_Web_Acceso As New Servicios_Acceso_WebCloud.Service1
        Dim Clave_OJO_Sgur_OnLine As String = Calcula_Nueva_Clave_OJO_Segurity_Online(PEDIDO_NUMERO, Clave_OJO(PEDIDO_NUMERO))

        ' Calling Abrir_Click directly shows the window and sets Ventana_Abierta before the panel
        ' appears.
        Abrir_Click(Abrir, EventArgs.Empty)
        Panel1.Visible = True
        ListBox1.Items.Clear()
        ' The service returns one string with the users separated by $&$. Entries are trimmed and
        ' blank ones dropped, so "ana$&$ luis $&$" lists ana and luis.
        For Each Usuario As String In Split(Servicio_Web_Acceso.Get_Lista_Usuarios(PEDIDO_NUMERO, Clave_OJO_Sgur_OnLine, Usr_Conectado, Psw_Conectado), "$&$")
            If Trim(Usuario) <> "" Then ListBox1.Items.Add(Trim(Usuario))
        Next
    End Sub

    ''' <summary>
    ''' Shows the permissions of the user chosen in the list.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim Servicio_Web_Acceso As New Servicios_Acceso_WebCloud.Service1

        ' A selection in ListBox1 replaces TextBox1; with none, the name typed in TextBox1 is used
        ' as it stands.
        If ListBox1.Text <> "" Then TextBox1.Text = ListBox1.Text
        ' The key is computed afresh for this call, and the answer replaces whatever TextBox2
        ' held.
        TextBox2.Text = Servicio_Web_Acceso.Get_Permisos_Usuarios_el_Supervisor(PEDIDO_NUMERO, Calcula_Nueva_Clave_OJO_Segurity_Online(PEDIDO_NUMERO, Clave_OJO(PEDIDO_NUMERO)), Usr_Conectado, Psw_Conectado, TextBox1.Text)
    End Sub

    ''' <summary>
    ''' Saves the permissions written for the user; the service's answer goes to the list below.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim Servicio_Web_Acceso As New Servicios_Acceso_WebCloud.Service1

        ' TextBox2, as fetched by Button1 or as edited, is sent as the permissions of the user in
        ' TextBox1. Each answer is appended to ListBox2 as name : answer, so the list keeps a
        ' running log.
        ListBox2.Items.Add(TextBox1.Text & " : " & Servicio_Web_Acceso.Put_Permisos_Usuarios_el_Supervisor(PEDIDO_NUMERO, Calcula_Nueva_Clave_OJO_Segurity_Online(PEDIDO_NUMERO, Clave_OJO(PEDIDO_NUMERO)), Usr_Conectado, Psw_Conectado, TextBox1.Text, TextBox2.Text))
    End Sub

    ''' <summary>
    ''' Moves the user to the sub-agent written beside the permissions.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Dim Servicio_Web_Acceso As New Servicios_Acceso_WebCloud.Service1

        ' Same pattern as Button2, with the target sub-agent taken from TextBox3 and the answer
        ' logged the same way.
        ListBox2.Items.Add(TextBox1.Text & " : " & Servicio_Web_Acceso.Cambiar_SubAgente_del_Usuario(PEDIDO_NUMERO, Calcula_Nueva_Clave_OJO_Segurity_Online(PEDIDO_NUMERO, Clave_OJO(PEDIDO_NUMERO)), Usr_Conectado, Psw_Conectado, TextBox1.Text, TextBox3.Text))
    End Sub

    Private Sub CargaLogotipo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CargaLogotipo.Click
        ' Show opens the logo-upload form modeless, so this handler returns at once.
        Subir_Logotipo.Show()
    End Sub

    ''' <summary>
    ''' Supervisor: the space the client's data take on the cloud server, against the space it has.
    ''' </summary>
    Private Sub VisorServidorCloud_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VisorServidorCloud.Click
        ' One key serves both calls. The space used comes from the sync service at URL_Servicios,
        ' and the space available comes from the access service.
        Dim Clave_OJO_Sgur_OnLine As String = Calcula_Nueva_Clave_OJO_Segurity_Online(PEDIDO_NUMERO, Clave_OJO(PEDIDO_NUMERO))
        Dim Servicio_Web_Acceso As New Servicios_Acceso_WebCloud.Service1
        Dim Servicio_Web As New Servicios_WebCloud.Service1

        Servicio_Web.Url = URL_Servicios
        ' Chr(13) puts the two figures on separate lines of the message box.
        MsgBox("Espacio ocupado : " & Servicio_Web.Espacio_Ocupado(PEDIDO_NUMERO, Clave_OJO_Sgur_OnLine) & Chr(13) & _
               "Espacio en el Servidor Cloud : " & Servicio_Web_Acceso.Espacio_en_Servidor_Cloud(PEDIDO_NUMERO, Clave_OJO_Sgur_OnLine), _
               MsgBoxStyle.Information, "Visor del Servidor Cloud")
    End Sub

End Class
