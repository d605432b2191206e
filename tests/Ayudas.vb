' Helpers of the tests: a fresh run folder for each test, and the answers to the program's
' modal dialogs (MsgBox, InputBox, other modal forms), which are recorded and closed.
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

    ' Mono's settings provider does not read Tests.dll.config in xunit's AppDomain: each part's
    ' My.Settings gets the values of its section there (pointed at the stand-ins), once.
    Private Ajustados As Boolean
    Private Sub Ajustes_de_las_Partes()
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
