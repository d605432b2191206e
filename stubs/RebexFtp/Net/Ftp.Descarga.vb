' Stand-in for Rebex FTP's client (not Rebex code): the download that the cloud synchroniser
' (003) calls, handing on to FluentFTP like the rest of this class.
Imports FluentFTP

Namespace Global.Rebex.Net

    Partial Public Class Ftp

        Public Function GetFile(remotePath As String, localPath As String) As Long
            Dim Bytes As Long
            Ejecutar(Sub()
                         Cliente.Config.DownloadDataType = If(TransferType = FtpTransferType.Binary, FtpDataType.Binary, FtpDataType.ASCII)
                         Dim Estado = Cliente.DownloadFile(localPath, remotePath, FtpLocalExists.Overwrite, FtpVerify.None,
                                                           Sub(p As FtpProgress)
                                                               Bytes = p.TransferredBytes
                                                               RaiseEvent TransferProgress(Me, New FtpTransferProgressEventArgs(Bytes))
                                                           End Sub)
                         If Estado <> FtpStatus.Success Then Throw New System.IO.IOException("Download of " & remotePath & " to " & localPath & " failed.")
                     End Sub)
            Return Bytes
        End Function

    End Class

End Namespace
