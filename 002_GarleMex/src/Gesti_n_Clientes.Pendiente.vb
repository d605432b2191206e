' Members that Gestión_Clientes's code uses and no file holds: placeholders, only so that 002 builds.
' Each is written from its callers with issue 6 (owners and clients).
Partial Public Class Gestión_Clientes

    Private Function Revisa_Registro_Cliente(ByVal NumReg01 As String) As Boolean
        Throw New NotImplementedException()
    End Function

End Class
