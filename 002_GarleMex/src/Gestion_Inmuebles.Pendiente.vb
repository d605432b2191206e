' Members that Gestion_Inmuebles's code uses and no file holds: placeholders, only so that 002 builds.
' Each is written from its callers with issue 7 (properties).
Partial Public Class Gestion_Inmuebles

    Private Function CreateData_Lista_los_Inmuebles_Especificos() As DataTable
        Throw New NotImplementedException()
    End Function

    Private Function CreateData_Lista_Todos_los_Inmuebles() As DataTable
        Throw New NotImplementedException()
    End Function

    Private Sub Modifica_Caracteristicas_Listado()
        Throw New NotImplementedException()
    End Sub

End Class
