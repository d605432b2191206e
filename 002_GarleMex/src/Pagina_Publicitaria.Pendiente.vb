' Members that Pagina_Publicitaria's code uses and no file holds: placeholders, only so that 002 builds.
' Each is written from its callers with issue 9 (document editor, advertising, e-mail, statistics, maps).
Partial Public Class Pagina_Publicitaria

    Private Sub Load_ModeloPublicitario(ByVal n1 As Integer)
        Throw New NotImplementedException()
    End Sub

    Private Sub Carga_Lista_de_Imagenes_del_Inmueble()
        Throw New NotImplementedException()
    End Sub

    Private Sub Chequear_si_existe_en_el_Servidor_Cloud_el_Folleto_Publicitario_del_Inmueble()
        Throw New NotImplementedException()
    End Sub

    Private Sub Chequear_si_existe_en_el_Servidor_Cloud_el_Folleto_Publicitario_del_Inmueble_Ampliacion()
        Throw New NotImplementedException()
    End Sub

    Private Sub LOAD_Folleto_Publicitario_del_Inmueble()
        Throw New NotImplementedException()
    End Sub

    Public Sub client_TransferProgress(ByVal sender As Object, ByVal e As Rebex.Net.FtpTransferProgressEventArgs)
        Throw New NotImplementedException()
    End Sub

End Class
