' Members that Ficha_Visita's code uses and no file holds: placeholders, only so that 002 builds.
' Each is written from its callers with issue 8 (visits, agenda, alerts, tools).
Partial Public Class Ficha_Visita

    Private Sub Lista_Documentos()
        Throw New NotImplementedException()
    End Sub

    Private Sub Carga_Clientes()
        Throw New NotImplementedException()
    End Sub

    Private Sub Carga_Inmueble()
        Throw New NotImplementedException()
    End Sub

    Private Sub Carga_Propietarios()
        Throw New NotImplementedException()
    End Sub

    Private Sub Carga_Visita()
        Throw New NotImplementedException()
    End Sub

    Private Sub SimpleButton6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Throw New NotImplementedException()
    End Sub

    Private Sub Descarga_TipoDocumento_Inmobiliaria(ByVal Nombre_Documento As String)
        Throw New NotImplementedException()
    End Sub

End Class
