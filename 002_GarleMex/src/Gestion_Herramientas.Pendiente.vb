' Members that Gestion_Herramientas's code uses and no file holds: placeholders, only so that 002 builds.
' Each is written from its callers with issue 8 (visits, agenda, alerts, tools).
Partial Public Class Gestion_Herramientas

    Private Function Guardar_Zonas(ByVal DatosZonas As Estructura_Zonas_GruposClientes, ByVal registro As Integer) As String
        Throw New NotImplementedException()
    End Function

    Private Function Guardar_Grupos_Clientes(ByVal DatosZonas As Estructura_Zonas_GruposClientes, ByVal registro As Integer) As String
        Throw New NotImplementedException()
    End Function

End Class
