' Helpers of the tests: a fresh run folder for each test, the parts' settings, the jobs that end
' the program run in a child test process, the forms a test opened closed, the programs' data
' files and Msg\Msg.Msg written and read, and the answers to the program's modal dialogs
' (MsgBox, InputBox, other modal forms), which are recorded and closed.
Imports System.IO
Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Module Ayudas

    ' The stand-ins' data folder (tests/run exports it) and the repository root.
    Public ReadOnly Raiz As String = Path.GetFullPath(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "..", "..", "..", ".."))
    Public ReadOnly Datos_Stubs As String = If(Environment.GetEnvironmentVariable("STUB_DATA"), Path.Combine(Raiz, "run", "stubdata"))

    ' Makes an empty run folder for a test and makes it the working folder: the programs'
    ' C:\LorleTorCloud\... names are files in it.
    Public Function Carpeta_de_Prueba(nombre As String) As String
        Ajustes_de_las_Partes()
        Dim Carpeta = Path.Combine(Raiz, "run", "tests", nombre)
        If Directory.Exists(Carpeta) Then Directory.Delete(Carpeta, True)
        Directory.CreateDirectory(Carpeta)
        Environment.CurrentDirectory = Carpeta
        Return Carpeta
    End Function

    ' A folder of the FTP stand-in (the vendor's server has the orders' folders), made if missing.
    Public Function Carpeta_FTP(ParamArray partes() As String) As String
        Dim Carpeta = Path.Combine({Raiz, "run", "ftp"}.Concat(partes).ToArray())
        Directory.CreateDirectory(Carpeta)
        Return Carpeta
    End Function

    ' Mono's settings provider does not read Tests.dll.config in xunit's AppDomain: each part's
    ' My.Settings gets the values of its section there (pointed at the stand-ins), once.
    Private Ajustados As Boolean
    Public Sub Ajustes_de_las_Partes()
        If Ajustados Then Exit Sub
        Ajustados = True
        Dim Grupo = Configuration.ConfigurationManager.OpenExeConfiguration(Configuration.ConfigurationUserLevel.None).SectionGroups("applicationSettings")
        For Each Seccion As Configuration.ClientSettingsSection In Grupo.Sections
            Dim Tipo = Assembly.GetExecutingAssembly().GetReferencedAssemblies().Select(Function(a) Assembly.Load(a).GetType(Seccion.SectionInformation.Name)).FirstOrDefault(Function(t) t IsNot Nothing)
            Dim Ajustes = CType(Tipo.GetProperty("Default").GetValue(Nothing), Configuration.ApplicationSettingsBase)
            For Each Ajuste As Configuration.SettingElement In Seccion.Settings
                Ajustes(Ajuste.Name) = Ajuste.Value.ValueXml.InnerText
            Next
        Next
    End Sub

    ' The jobs that end the program (End stops the whole process) run in a child test process:
    ' the test method again, run as tests/run runs the tests, in this test's run folder, where it
    ' finds En_el_Hijo true. The child must end with code 0 (End, or the test passed).
    Public Sub En_Otro_Proceso(metodo As String)
        Dim Inicio As New ProcessStartInfo("mono", """" & Environment.GetCommandLineArgs()(0) & """ """ & Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Tests.dll") & """ -parallel none -noshadow -method " & metodo) With {.UseShellExecute = False, .RedirectStandardOutput = True}
        Inicio.EnvironmentVariables("PRUEBA_HIJO") = Environment.CurrentDirectory
        Using P = Process.Start(Inicio)
            Dim Salida = P.StandardOutput.ReadToEndAsync()
            If Not P.WaitForExit(120000) Then P.Kill()
            P.WaitForExit()
            Assert.True(P.ExitCode = 0, metodo & " in its own process: " & Salida.Result)
        End Using
    End Sub

    ' In that child: its parent's run folder is the working folder.
    Public Function En_el_Hijo() As Boolean
        Dim Carpeta = Environment.GetEnvironmentVariable("PRUEBA_HIJO")
        If Carpeta Is Nothing Then Return False
        Ajustes_de_las_Partes()
        Environment.CurrentDirectory = Carpeta
        Return True
    End Function

    ' The forms whose closing ends the program (End in their FormClosed).
    Private ReadOnly Terminan As Type() = {GetType(GarleMex.Menu_Principal), GetType(Sincronizador_LorleTor.Cambio_Claves), GetType(Sincronizador_Cloud.Cambio_Claves), GetType(Sincronizador_Cloud.Tunel_de_Sincronización)}

    ' Closes the open forms of the part that holds the given form (a test's own part): those
    ' whose closing ends the program are hidden and disposed instead.
    Public Sub Cerrar_Formularios(parte As Type)
        For Each F In Application.OpenForms.Cast(Of Form)().Where(Function(x) x.GetType().Assembly Is parte.Assembly).ToList()
            If Terminan.Contains(F.GetType()) Then
                F.Hide()
                F.Dispose()
            Else
                F.Close()
            End If
        Next
    End Sub

    Public Function Abierto(Of T As Form)() As T
        Return Application.OpenForms.OfType(Of T)().LastOrDefault()
    End Function

    ' Pumps the message loop until the condition holds or the time is up.
    Public Function Esperar(condicion As Func(Of Boolean), Optional milisegundos As Integer = 5000) As Boolean
        Dim Fin = Now.AddMilliseconds(milisegundos)
        Do Until condicion()
            If Now > Fin Then Return False
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop
        Return True
    End Function

    ' Raises an event of a control or timer as the user or the clock would (its On... method),
    ' through the handlers joined to it: a click, a tick.
    Public Sub Evento(objeto As Object, metodo As String, datos As EventArgs)
        objeto.GetType().GetMethod(metodo, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(objeto, {datos})
    End Sub

    Public Sub Pulsar(control As Control)
        Evento(control, "OnClick", EventArgs.Empty)
    End Sub

    Public Sub Tic(reloj As Timer)
        Evento(reloj, "OnTick", EventArgs.Empty)
    End Sub

    ' Answers Mono's file dialog as a user would, for Dialogos.Otro: the file's path typed, then
    ' its Open or Save button.
    Public Function Elegir_Fichero(dialogo As FileDialog, fichero As String) As Func(Of Form, Boolean)
        Return Function(F)
                   Dim Campo = Function(Nombre As String) GetType(FileDialog).GetField(Nombre, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(dialogo)
                   CType(Campo("fileNameComboBox"), ComboBox).Text = fichero
                   CType(Campo("openSaveButton"), Button).PerformClick()
                   Return True
               End Function
    End Function

    ' Calls a form's own handler by its name, the form as the sender.
    Public Sub Llamar(formulario As Object, manejador As String, Optional e As EventArgs = Nothing)
        formulario.GetType().GetMethod(manejador, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(formulario, {formulario, If(e, EventArgs.Empty)})
    End Sub

    ' Records of a program's random data file (a name without a folder is one of
    ' C:\LorleTorCloud\Data), written from record number primero on, or read.
    Public Sub Escribir_Registros(Of T As Structure)(fichero As String, primero As Integer, ParamArray registros() As T)
        Dim F = FreeFile()
        FileOpen(F, If(fichero.IndexOfAny({"\"c, "/"c}) < 0, "C:\LorleTorCloud\Data\" & fichero, fichero), OpenMode.Random, OpenAccess.ReadWrite, OpenShare.Shared, Len(registros(0)))
        For i = 0 To registros.Length - 1
            FilePut(F, CType(registros(i), ValueType), primero + i)
        Next
        FileClose(F)
    End Sub

    Public Function Leer_Registro(Of T As Structure)(fichero As String, numero As Integer) As T
        Dim Registro As ValueType = New T
        Dim F = FreeFile()
        FileOpen(F, If(fichero.IndexOfAny({"\"c, "/"c}) < 0, "C:\LorleTorCloud\Data\" & fichero, fichero), OpenMode.Random, OpenAccess.Read, OpenShare.Shared, Len(Registro))
        FileGet(F, Registro, numero)
        FileClose(F)
        Return CType(Registro, T)
    End Function

    ' A record of Msg\Msg.Msg in a program's folder, through which the program and its
    ' synchroniser talk: read, or written as the other side writes it when mensaje is given.
    Public Function Msg_Msg(carpeta As String, registro As Integer, Optional mensaje As String = Nothing, Optional dia_hora As String = "") As Sincronizador_Cloud.Variables_Globales.Estructura_Msg
        Dim Msg As New Sincronizador_Cloud.Variables_Globales.Estructura_Msg
        Dim F = FreeFile()
        FileOpen(F, carpeta & "\Msg\Msg.Msg", OpenMode.Random, OpenAccess.ReadWrite, OpenShare.Shared, Len(Msg))
        If mensaje Is Nothing Then
            FileGet(F, Msg, registro)
        Else
            Msg.DiaHora = dia_hora.PadRight(25)
            Msg.Mensaje = mensaje.PadRight(100)
            FilePut(F, Msg, registro)
        End If
        FileClose(F)
        Return Msg
    End Function

    ' A stand-in's data file (run/stubdata): its lines that start with prefijo (an order's) replaced
    ' by these ("|" for its tabs), the other orders' lines kept; and a user's line of a users file,
    ' without the order.
    Public Sub Lineas_Stub(fichero As String, prefijo As String, ParamArray lineas() As String)
        Dim F = Path.Combine(Datos_Stubs, fichero)
        Dim Otras = If(File.Exists(F), File.ReadAllLines(F).Where(Function(l) Not l.StartsWith(prefijo.Replace("|", vbTab))).ToList(), New List(Of String))
        File.WriteAllLines(F, Otras.Concat(lineas.Select(Function(l) l.Replace("|", vbTab))))
    End Sub

    Public Function Usuario_Stub(fichero As String, pedido As String, nombre As String) As String
        Return File.ReadAllLines(Path.Combine(Datos_Stubs, fichero)).Where(Function(l) l.StartsWith(pedido & vbTab & nombre & vbTab)).Select(Function(l) l.Substring(pedido.Length + 1).Replace(vbTab, "|")).FirstOrDefault()
    End Function

    ' The heartbeat of the synchroniser 004, which its start (Abre_Tunel) leaves running.
    Public Function Latido_004() As Timer
        Return CType(GetType(Sincronizador_LorleTor.Tunel_LorleTor).GetProperty("Latido", BindingFlags.NonPublic Or BindingFlags.Static).GetValue(Nothing), Timer)
    End Function

    ' The number of files printed so far (the PDF printer leaves them in ~/PDF).
    Public Function Impresas() As Integer
        Dim Carpeta = Path.Combine(Environment.GetEnvironmentVariable("HOME"), "PDF")
        Return If(Directory.Exists(Carpeta), Directory.GetFiles(Carpeta).Length, 0)
    End Function

    ' The file printed last.
    Public Function Ultima_Impresa() As String
        Return New DirectoryInfo(Path.Combine(Environment.GetEnvironmentVariable("HOME"), "PDF")).GetFiles().OrderBy(Function(i) i.LastWriteTime).Last().FullName
    End Function

End Module

' Answers the modal dialogs that the code under test opens on this thread. Messages holds the
' text of every MsgBox; Respuestas the answers to give (OK when empty); Textos what to type in
' an InputBox; Otro handles any other modal form (return True once it is closed).
Public Class Dialogos
    Implements IDisposable

    Public ReadOnly Mensajes As New List(Of String)
    Public ReadOnly Respuestas As New Queue(Of DialogResult)
    Public ReadOnly Textos As New Queue(Of String)
    Public Otro As Func(Of Form, Boolean)
    Private WithEvents Reloj As New Timer With {.Interval = 50}

    Public Sub New(ParamArray respuestas() As DialogResult)
        For Each R In respuestas
            Me.Respuestas.Enqueue(R)
        Next
        Reloj.Start()
    End Sub

    Private Sub Reloj_Tick(sender As Object, e As EventArgs) Handles Reloj.Tick
        For Each F As Form In Application.OpenForms.Cast(Of Form)().ToList()
            If F.GetType().Name = "MessageBoxForm" Then
                Mensajes.Add(CStr(F.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(F)))
                F.DialogResult = If(Respuestas.Count > 0, Respuestas.Dequeue(), DialogResult.OK)
            ElseIf F.Modal AndAlso F.GetType() Is GetType(Form) AndAlso F.Controls.OfType(Of TextBox)().Any() Then
                Mensajes.Add(F.Controls.OfType(Of Label)().First().Text)
                F.Controls.OfType(Of TextBox)().First().Text = If(Textos.Count > 0, Textos.Dequeue(), "")
                F.DialogResult = DialogResult.OK
            ElseIf F.Modal AndAlso Otro IsNot Nothing Then
                Otro(F)
            End If
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Reloj.Stop()
        Reloj.Dispose()
    End Sub
End Class
