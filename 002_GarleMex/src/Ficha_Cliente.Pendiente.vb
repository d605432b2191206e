' Members that Ficha_Cliente's code uses and no file holds: placeholders, only so that 002 builds.
' Each is written from its callers with issue 6 (owners and clients).
Partial Public Class Ficha_Cliente

    Private Sub Lista_Documentos()
        Throw New NotImplementedException()
    End Sub

    Private Sub guardaCliente()
        Throw New NotImplementedException()
    End Sub

    Private Sub cargaCombos()
        Throw New NotImplementedException()
    End Sub

    Private Sub cargaClienteEditar(ByVal Numero_Cliente As Long)
        Throw New NotImplementedException()
    End Sub

    Private Sub Carga_Visitas()
        Throw New NotImplementedException()
    End Sub

    Private Sub Carga_Tipos_de_Inmuebles()
        Throw New NotImplementedException()
    End Sub

    Private Function Comprime_Documento_Scaneado(ByVal NombreFichero As String, ByVal RutayNombreFichero As String, ByVal Ruta_Scan As String) As String
        Throw New NotImplementedException()
    End Function

    Private Function Sube_Documento_Scaneado(ByVal NombreFichero As String, ByVal RutayNombreFichero As String) As String
        Throw New NotImplementedException()
    End Function

    Private Sub Decarga_el_Documento(ByVal Fichero01 As String)
        Throw New NotImplementedException()
    End Sub

    Private Sub Button_AbrirDocumento_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Throw New NotImplementedException()
    End Sub

End Class
