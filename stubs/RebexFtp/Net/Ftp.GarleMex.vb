' Stand-in for Rebex FTP's client (not Rebex code): the further members that GarleMex (002)
' calls, beside the rest of this class: the remote file's size (FluentFTP), and the transfer-mode
' and keep-alive settings, which are only kept (FluentFTP transfers in stream mode and the local
' server needs no keep-alive).
Namespace Global.Rebex.Net

    Public Enum FtpTransferMode
        Stream
        Zlib
    End Enum

    Public Class FtpSettings
        Public Property KeepAliveDuringTransfer As Boolean
    End Class

    Partial Public Class Ftp

        Public Property TransferMode As FtpTransferMode
        Public ReadOnly Property Settings As New FtpSettings
        ' Seconds between keep-alives during a transfer.
        Public Property KeepAliveDuringTransferInterval As Integer

        Public Function GetFileLength(remotePath As String) As Long
            Dim Tamaño As Long
            Ejecutar(Sub() Tamaño = Cliente.GetFileSize(remotePath))
            If Tamaño < 0 Then Throw New FtpException("The size of " & remotePath & " could not be read.", Nothing)
            Return Tamaño
        End Function

    End Class

End Namespace
