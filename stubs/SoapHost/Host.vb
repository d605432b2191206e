' Stand-in host for the vendor's SOAP web services (not the vendor's code). It serves, on this
' machine, every class marked <Servicio(path)> in this assembly: a SOAP 1.1 request to that path
' runs the public method named like the request's body element (its SOAPAction), with the
' parameters read from the body by XmlSerializer, and the answer goes back as <OpResponse><OpResult>.
' The services keep their data in files under the data folder (first argument, or "stubdata").
Imports System.IO
Imports System.Net
Imports System.Reflection
Imports System.Xml
Imports System.Xml.Serialization

<AttributeUsage(AttributeTargets.Class)>
Public Class ServicioAttribute
    Inherits Attribute
    Public ReadOnly Ruta As String
    Public Espacio As String = "http://tempuri.org/"
    Public Sub New(ruta As String)
        Me.Ruta = ruta
    End Sub
End Class

' A service that reads and writes the SOAP body itself (RPC/encoded).
Public Interface ISoapPropio
    Function Atender(peticion As XmlElement) As String
End Interface

Public Module Host

    Public Carpeta_Datos As String = "stubdata"
    Public Dominio As String = "localhost"
    Private ReadOnly Servicios As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)
    Private Const SOAP As String = "http://schemas.xmlsoap.org/soap/envelope/"

    Public Sub Main(args As String())
        If args.Length > 0 Then Carpeta_Datos = args(0)
        Directory.CreateDirectory(Carpeta_Datos)
        Dominio = If(System.Configuration.ConfigurationManager.AppSettings("Dominio"), Dominio)
        Dim Oyente As New HttpListener
        Oyente.Prefixes.Add(If(System.Configuration.ConfigurationManager.AppSettings("Prefijo"), "http://+:80/"))
        For Each T In GetType(Host).Assembly.GetTypes()
            Dim A = T.GetCustomAttribute(Of ServicioAttribute)()
            ' One instance of each service answers every request, so its fields persist between
            ' calls, unlike ASP.NET web services, which make a new instance for each request.
            If A IsNot Nothing Then Servicios(A.Ruta) = Activator.CreateInstance(T)
        Next
        Oyente.Start()
        Console.WriteLine("SoapHost: " & Servicios.Count & " services on " & Oyente.Prefixes.First())
        ' Requests are served one at a time on this thread, so a slow call holds up the rest,
        ' unlike ASP.NET, which handles requests concurrently.
        Do
            Dim Ctx = Oyente.GetContext()
            Try
                Atender(Ctx)
            Catch ex As Exception
                Console.WriteLine(ex.ToString())
            End Try
        Loop
    End Sub

    ' The reply of the LorleTor services (access, data, SMS templates) when a call can't go on: a
    ' service key not its order's, or no order number (the cloud services check their own way).
    Public Function Rechazo(Pedido As String, Psw_Lamb As String) As String
        If Psw_Lamb <> Calcula_Nueva_Clave_OJO_Segurity_Online(Pedido, Clave_OJO(Pedido)) Then Return "ERROR CLAVE"
        If Trim(Pedido) = "" Then Return "CLIENTE NO EXISTE EN CLOUD"
        Return Nothing
    End Function

    ' The file of a service's data: <data folder>\<name>.
    Public Function Fichero(nombre As String) As String
        Return Path.Combine(Carpeta_Datos, nombre)
    End Function

    Private Sub Atender(ctx As HttpListenerContext)
        Dim Servicio As Object = Nothing
        Dim Respuesta As String
        Dim Estado = 200
        If Not Servicios.TryGetValue(ctx.Request.Url.AbsolutePath, Servicio) Then
            Estado = 404
            Respuesta = "No service at " & ctx.Request.Url.AbsolutePath
        Else
            Dim Doc As New XmlDocument
            Doc.Load(ctx.Request.InputStream)
            Dim Peticion = CType(Doc.GetElementsByTagName("Body", SOAP)(0).FirstChild, XmlElement)
            Dim Espacio = Servicio.GetType().GetCustomAttribute(Of ServicioAttribute)().Espacio
            Try
                Dim Cuerpo As String
                If TypeOf Servicio Is ISoapPropio Then
                    Cuerpo = CType(Servicio, ISoapPropio).Atender(Peticion)
                Else
                    Cuerpo = Invocar(Servicio, Peticion, Espacio)
                End If
                Console.WriteLine(ctx.Request.Url.AbsolutePath & " " & Peticion.LocalName)
                Respuesta = Sobre(Cuerpo)
            Catch ex As Exception
                Dim Causa = If(TypeOf ex Is TargetInvocationException, ex.InnerException, ex)
                Console.WriteLine(Peticion.LocalName & ": " & Causa.ToString())
                Estado = 500
                Respuesta = Sobre("<soap:Fault><faultcode>soap:Server</faultcode><faultstring>" & SecurityElement_Escape(Causa.Message) & "</faultstring></soap:Fault>")
            End Try
        End If
        Dim Bytes = Text.Encoding.UTF8.GetBytes(Respuesta)
        ctx.Response.StatusCode = Estado
        ctx.Response.ContentType = "text/xml; charset=utf-8"
        ctx.Response.ContentLength64 = Bytes.Length
        ctx.Response.OutputStream.Write(Bytes, 0, Bytes.Length)
        ctx.Response.Close()
    End Sub

    Private Function Sobre(cuerpo As String) As String
        Return "<?xml version=""1.0"" encoding=""utf-8""?><soap:Envelope xmlns:soap=""" & SOAP & """ xmlns:xsi=""http://www.w3.org/2001/XMLSchema-instance"" xmlns:xsd=""http://www.w3.org/2001/XMLSchema""><soap:Body>" & cuerpo & "</soap:Body></soap:Envelope>"
    End Function

    Private Function SecurityElement_Escape(s As String) As String
        Return System.Security.SecurityElement.Escape(s)
    End Function

    ' Document/literal wrapped: the parameters are the children of the request element, by name.
    Private Function Invocar(servicio As Object, peticion As XmlElement, espacio As String) As String
        Dim Metodo = servicio.GetType().GetMethod(peticion.LocalName)
        If Metodo Is Nothing Then Throw New MissingMethodException(servicio.GetType().Name, peticion.LocalName)
        Dim Parametros = Metodo.GetParameters()
        Dim Valores(Parametros.Length - 1) As Object
        For i = 0 To Parametros.Length - 1
            Dim Nombre = Parametros(i).Name
            Dim Nodo = peticion.ChildNodes.OfType(Of XmlElement)().FirstOrDefault(Function(n) n.LocalName = Nombre)
            Dim Tipo = Parametros(i).ParameterType
            If Tipo.IsByRef Then Tipo = Tipo.GetElementType()
            Valores(i) = Leer(Nodo, Tipo, Parametros(i).Name)
        Next
        Dim Resultado = Metodo.Invoke(servicio, Valores)
        Dim Salida As New Text.StringBuilder
        Salida.Append("<" & Metodo.Name & "Response xmlns=""" & espacio & """>")
        If Metodo.ReturnType IsNot GetType(Void) Then Salida.Append(Escribir(Resultado, Metodo.ReturnType, Metodo.Name & "Result", espacio))
        For i = 0 To Parametros.Length - 1
            If Parametros(i).ParameterType.IsByRef Then Salida.Append(Escribir(Valores(i), Parametros(i).ParameterType.GetElementType(), Parametros(i).Name, espacio))
        Next
        Salida.Append("</" & Metodo.Name & "Response>")
        Return Salida.ToString()
    End Function

    Private Function Leer(nodo As XmlElement, tipo As Type, nombre As String) As Object
        If nodo Is Nothing OrElse nodo.GetAttribute("nil", "http://www.w3.org/2001/XMLSchema-instance") = "true" Then
            Return If(tipo.IsValueType, Activator.CreateInstance(tipo), Nothing)
        End If
        Dim Serializador As New XmlSerializer(tipo, New XmlRootAttribute(nombre) With {.Namespace = nodo.NamespaceURI})
        Return Serializador.Deserialize(New XmlNodeReader(nodo))
    End Function

    Private Function Escribir(valor As Object, tipo As Type, nombre As String, espacio As String) As String
        If valor Is Nothing Then Return ""
        Dim Serializador As New XmlSerializer(tipo, New XmlRootAttribute(nombre) With {.Namespace = espacio})
        Dim Texto As New StringWriter
        Using Escritor = XmlWriter.Create(Texto, New XmlWriterSettings With {.OmitXmlDeclaration = True})
            Serializador.Serialize(Escritor, valor)
        End Using
        Return Texto.ToString()
    End Function

End Module
