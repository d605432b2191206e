' Members that Ficha_Propietario's code uses and no file holds: placeholders, only so that 002 builds.
' Each is written from its callers with issue 6 (owners and clients).
Partial Public Class Ficha_Propietario

    Private Sub Lista_Documentos()
        Throw New NotImplementedException()
    End Sub

    Public Sub archive_ProgressChanged(ByVal sender As Object, ByVal e As Rebex.IO.Compression.ZipProgressChangedEventArgs)
        Throw New NotImplementedException()
    End Sub

    Public Sub client_TransferProgress_Documento(ByVal sender As Object, ByVal e As Rebex.Net.FtpTransferProgressEventArgs)
        Throw New NotImplementedException()
    End Sub

End Class
