' A start-up form that refreshes the client's local copy from the cloud and chooses how much to
' download. On its first timer tick it asks the service whether the order has acceleration. It
' then reads two one-record random-access files: HoraEntrada.lic, with the date of the last full
' refresh and the order number, and RegistroUsuario.reg, with the server registry number at the
' last load. From these it calls either the full refresh (Button1_Click) or the quick one
' (Button2_Click). Both paths download through Descarga_Carpeta, rebuild the proposal indexes,
' store a fresh registry number and close the form, unless a download fails.
Option Strict OFF
Imports System.IO.File
Imports System.IO

Imports System.Data.SqlClient
Imports System.Security.Cryptography
Imports System.Math


Imports System.Windows.Forms
Imports System.Threading


Partial Public Class ChequeoDatosServidorCloud
    Inherits System.Windows.Forms.Form

    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents ProgressBarControl1 As DevExpress.XtraEditors.ProgressBarControl
    Friend WithEvents Button2 As System.Windows.Forms.Button

    ''' <summary>
    ''' Handles zip extraction progress. It sets the bar to the reported percentage and adds one
    ''' more point when a new entry starts. DoEvents lets the form repaint while ExtractAll runs
    ''' inside the calling handler.
    ''' </summary>
    Sub archive_ProgressChanged(ByVal sender As Object, ByVal e As Rebex.IO.Compression.ZipProgressChangedEventArgs)
        ProgressBarControl1.Position = e.ProgressPercentage
        Application.DoEvents()
        Select Case e.OperationStep
            Case Rebex.IO.Compression.ArchiveOperationStep.EntryInit
                ProgressBarControl1.Position = ProgressBarControl1.Position + 1
                Application.DoEvents()
            Case Rebex.IO.Compression.ArchiveOperationStep.Downloading
        End Select
    End Sub


    ''' <summary>
    ''' Turning the timer off first makes the check run only once per opening of the form.
    ''' </summary>
    Private Sub Timer1_Tick(sender As System.Object, e As System.EventArgs) Handles Timer1.Tick
        Timer1.Enabled = False

        Dim Servicio As Servicios_Acceso_WebCloud.Service1
        Dim RespuestaServicioRemoto As String
        Dim Servicio2 As Servicios_WebCloud.Service1
        Dim RespuestaServicioRemoto2 As String
        Dim ClaveOJO, NuevaClaveOJO As String

        Servicio = New Servicios_Acceso_WebCloud.Service1

        ClaveOJO = Funciones_Globales.Clave_OJO(Variables_Globales.PEDIDO_NUMERO)   ' Obtengo la Clave OJO
        ' The key comes from the order number and its OJO key, and every service call below
        ' recomputes it the same way.
        NuevaClaveOJO = Funciones_Globales.Calcula_Nueva_Clave_OJO_Segurity_Online(Variables_Globales.PEDIDO_NUMERO, ClaveOJO)


        Try
            RespuestaServicioRemoto = Servicio.Tiene_Aceleración(Variables_Globales.PEDIDO_NUMERO, NuevaClaveOJO)
        Catch ex As Exception


            ' After this error no refresh runs and the form stays open, so the user can still
            ' press either button.
            MsgBox("Revise su conexión a Internet, no es posible conectar con el Servidor (" & ex.Message & ")", MsgBoxStyle.Information, "Sin conexión con el Servidor (Tiene_Aceleración)")
            Exit Sub

        End Try


        ' Only the exact answer "SI" can reach the quick path; any other answer goes to the full
        ' refresh at the end.
        If RespuestaServicioRemoto = "SI" Then

            Dim HoraEntrada As Variables_Globales.Estructura_DiaHoraEntrada
            Dim Archivo_HoraEntrada As Integer

            ' Without this file there is no record of a full refresh, so the else branch forces
            ' one.
            If System.IO.File.Exists("C:\RenraNix_Cloud\Licencia\HoraEntrada.lic") Then
                Archivo_HoraEntrada = FreeFile()
                FileClose(Archivo_HoraEntrada)

                ' Reads record 1 with the structure's length as the record size, so the layout
                ' must match what Button1_Click writes.
                FileOpen(Archivo_HoraEntrada, "C:\RenraNix_Cloud\Licencia\HoraEntrada.lic", OpenMode.Random, OpenAccess.ReadWrite, OpenShare.Shared, Len(HoraEntrada))
                FileGet(Archivo_HoraEntrada, HoraEntrada, 1)
                FileClose(Archivo_HoraEntrada)

                Dim DiferenciaDias As Integer

                ' DiaHora was stored with CStr(Now) and is parsed back with CDate. A date stamped
                ' three days ago gives 3, and a clock set back before the stamp gives a negative
                ' value.
                DiferenciaDias = DateDiff(DateInterval.Day, CDate(Trim(HoraEntrada.DiaHora)), Now())

                ' A file stamped for a different order number forces the full refresh at the else
                ' branch.
                If HoraEntrada.NumeroPedido = Variables_Globales.PEDIDO_NUMERO Then

                    ' With 5 days, or with a negative count, the full refresh runs; with 0 to 4
                    ' days the check continues.
                    If DiferenciaDias > 4 Or DiferenciaDias < 0 Then 'Si la licencia dura 4 dias entonces un punto mas para que aparezca la caducidad
                        Button1_Click(Button1, EventArgs.Empty)
                        Exit Sub
                    End If


                    Dim RegistroUsuario As Variables_Globales.Estructura_RegistroUsuario
                    Dim Archivo_Registro As Integer
                    Dim RutaArchivoRegistro As String
                    Dim RegistroMaximo As Long
                    Dim RegistroActual As String

                    RutaArchivoRegistro = "C:\RenraNix_Cloud\Registro\RegistroUsuario.reg"
                    Archivo_Registro = FreeFile()
                    FileClose(Archivo_Registro)
                    FileOpen(Archivo_Registro, RutaArchivoRegistro, OpenMode.Random, OpenAccess.ReadWrite, OpenShare.Shared, Len(RegistroUsuario))
                    FileGet(Archivo_Registro, RegistroUsuario, 1)
                    FileClose(Archivo_Registro)

                    RegistroActual = Trim(RegistroUsuario.NumeroRegistroActual)
                    RegistroMaximo = CLng(Val(RegistroActual))

                    NuevaClaveOJO = Funciones_Globales.Calcula_Nueva_Clave_OJO_Segurity_Online(Variables_Globales.PEDIDO_NUMERO, Funciones_Globales.Clave_OJO(Variables_Globales.PEDIDO_NUMERO))
                    Servicio2 = New Servicios_WebCloud.Service1
                    Servicio2.Url = Variables_Globales.URL_Servicios

                    RespuestaServicioRemoto2 = ""

                    ' The service receives the registry number kept at the last load, and only the
                    ' length of its answer is used.
                    RespuestaServicioRemoto2 = Servicio2.Revisa_Registro(Variables_Globales.PEDIDO_NUMERO, NuevaClaveOJO, RegistroActual)

                    ' The division is floating point, so the full refresh runs for any answer
                    ' longer than 1800 characters. For example, 1801 / 18 ≈ 100.06 gives the full
                    ' refresh, while 1800 / 18 = 100 gives the quick one.
                    If Len(RespuestaServicioRemoto2) / 18 > 100 Then
                        Button1_Click(Button1, EventArgs.Empty)
                        Exit Sub
                    Else
                        Button2_Click(Button2, EventArgs.Empty)
                        Exit Sub
                    End If

                Else

                    Button1_Click(Button1, EventArgs.Empty)
                    Exit Sub

                End If
            Else
                Button1_Click(Button1, EventArgs.Empty)
                Exit Sub
            End If

        Else

            Button1_Click(Button1, EventArgs.Empty)

            Exit Sub
        End If


    End Sub

    ''' <summary>
    ''' Full refresh: the client's Data, Otros and Cartas folders come from the cloud, the proposal
    ''' indexes are rebuilt, and the check-in date and the server's registry number are kept, from
    ''' which the next start may take the quick path.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim HoraEntrada As Variables_Globales.Estructura_DiaHoraEntrada
        Dim Archivo_HoraEntrada As Integer

        ' OrElse stops at the first failed folder. The later folders, the date stamp and the
        ' registry number are then left as they were, so the next start repeats the check.
        If Descarga_Carpeta("Data") = False OrElse Descarga_Carpeta("Otros") = False OrElse Descarga_Carpeta("Cartas") = False Then
            Exit Sub
        End If
        Indexado_Propuestas_New()

        ' Stored as text in the current culture's date format; Timer1_Tick reads it back with
        ' CDate.
        HoraEntrada.DiaHora = CStr(Now)
        HoraEntrada.NumeroPedido = Variables_Globales.PEDIDO_NUMERO
        Archivo_HoraEntrada = FreeFile()
        FileClose(Archivo_HoraEntrada)
        FileOpen(Archivo_HoraEntrada, "C:\RenraNix_Cloud\Licencia\HoraEntrada.lic", OpenMode.Random, OpenAccess.ReadWrite, OpenShare.Shared, Len(HoraEntrada))
        FilePut(Archivo_HoraEntrada, HoraEntrada, 1)
        FileClose(Archivo_HoraEntrada)

        ' Runs only after every folder has been extracted, so the stored registry number matches
        ' the loaded data.
        Guarda_Registro_Actual()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Quick refresh, when the cloud registry holds few changes since the last load: only the Data
    ''' folder comes again, and the check-in date stays.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' The date stamp is not rewritten here, so the four-day window still counts from the last
        ' full refresh.
        If Descarga_Carpeta("Data") = False Then
            Exit Sub
        End If
        Indexado_Propuestas_New()
        Guarda_Registro_Actual()
        Me.Close()
    End Sub

    ''' <summary>
    ''' The server packs the folder into a zip (Comprime_*), which comes by FTP and is unpacked over
    ''' the local folder; the server's zip folder is then removed.
    ''' </summary>
    Private Function Descarga_Carpeta(ByVal Carpeta As String) As Boolean
        Dim Servicio As New Servicios_WebCloud.Service1
        Dim NuevaClaveOJO As String = Funciones_Globales.Calcula_Nueva_Clave_OJO_Segurity_Online(Variables_Globales.PEDIDO_NUMERO, Funciones_Globales.Clave_OJO(Variables_Globales.PEDIDO_NUMERO))
        ' The same random value goes to the Comprime_* call and to Borra_DirecorioZip, so both
        ' calls carry the same identifier for this download.
        Dim Alea As String = CStr(Int(Rnd() * 1000000))
        Dim Zip_Local As String = DIRECTORIO_LOCAL & "\" & Carpeta & ".zip"
        Dim Zip_Servidor As String
        Dim ftp As New Rebex.Net.Ftp

        Servicio.Url = Variables_Globales.URL_Servicios
        ' 600000 ms is ten minutes for the server to build the zip. The FTP timeout below is
        ' separate, at 15 seconds.
        Servicio.Timeout = 600000
        Label1.Text = "Descargando " & Carpeta & " del Servidor Cloud . . . . "
        Refresh()
        Try
            ' Any name other than "Data" or "Otros" is sent to Comprime_Cartas.
            Select Case Carpeta
                Case "Data"
                    Zip_Servidor = Servicio.Comprime_Data(PEDIDO_NUMERO, NuevaClaveOJO, "D", Usr_Conectado, Alea)
                Case "Otros"
                    Zip_Servidor = Servicio.Comprime_Otros(PEDIDO_NUMERO, NuevaClaveOJO, "D", Usr_Conectado, Alea)
                Case Else
                    Zip_Servidor = Servicio.Comprime_Cartas(PEDIDO_NUMERO, NuevaClaveOJO, "D", Usr_Conectado, Alea)
            End Select

            ftp.Timeout = 15000
            ftp.Connect(DOMINIO_FTP)
            ftp.Login("usuario_ftp", "<FTP_PASSWORD>")
            ftp.TransferType = Rebex.Net.FtpTransferType.Binary
            ftp.GetFile(Zip_Servidor, Zip_Local)
            ftp.Disconnect()
            ' The server's zip folder is removed right after the transfer, before local
            ' extraction. If extraction then fails, the next attempt has the server build a new
            ' zip.
            Servicio.Borra_DirecorioZip(PEDIDO_NUMERO, NuevaClaveOJO, "D", Usr_Conectado, Alea)

            Using archive As New Rebex.IO.Compression.ZipArchive(Zip_Local)
                AddHandler archive.ProgressChanged, AddressOf archive_ProgressChanged
                ' The range 0–100 matches ProgressPercentage, which archive_ProgressChanged writes
                ' into Position.
                ProgressBarControl1.Properties.Minimum = 0
                ProgressBarControl1.Properties.Maximum = 100
                ProgressBarControl1.Position = 0
                archive.ExtractAll(DIRECTORIO_LOCAL & "\" & Carpeta, Rebex.IO.Compression.ArchiveActionOnExistingFile.OverwriteAll)
            End Using
            ' The local zip is deleted only after a successful extraction; on an error it stays on
            ' disk.
            System.IO.File.Delete(Zip_Local)
        Catch ex As Exception
            ftp.Disconnect()
            MsgBox("No se han podido descargar los datos del Servidor Cloud (" & ex.Message & ")", MsgBoxStyle.Information, "Sin conexión con el Servidor")
            ' False tells both refresh handlers to stop before reindexing and before storing the
            ' registry number.
            Return False
        End Try
        Return True
    End Function

    ''' <summary>
    ''' Keeps the server's registry number, from which the next check counts the changes.
    ''' </summary>
    Private Sub Guarda_Registro_Actual()
        Dim Servicio As New Servicios_WebCloud.Service1
        Dim RegistroUsuario As Variables_Globales.Estructura_RegistroUsuario
        Dim Archivo_Registro As Integer

        Servicio.Url = Variables_Globales.URL_Servicios
        ' The number is fetched fresh and written as record 1, which Timer1_Tick reads on the next
        ' start to send to Revisa_Registro.
        RegistroUsuario.NumeroRegistroActual = Servicio.Devuelve_Numero_Registro(PEDIDO_NUMERO, Funciones_Globales.Calcula_Nueva_Clave_OJO_Segurity_Online(PEDIDO_NUMERO, Funciones_Globales.Clave_OJO(PEDIDO_NUMERO)))
        Archivo_Registro = FreeFile()
        FileClose(Archivo_Registro)
        FileOpen(Archivo_Registro, "C:\RenraNix_Cloud\Registro\RegistroUsuario.reg", OpenMode.Random, OpenAccess.ReadWrite, OpenShare.Shared, Len(RegistroUsuario))
        FilePut(Archivo_Registro, RegistroUsuario, 1)
        FileClose(Archivo_Registro)
    End Sub

End Class
