' Stand-in for Rebex FTP's client (Rebex.Net.Ftp), not Rebex code: the members the programs call,
' handing the work on to the FluentFTP package. Its errors come out as Rebex.Net.FtpException.
Imports FluentFTP

Namespace Global.Rebex.Net

    Public Enum FtpTransferType
        Ascii
        Binary
    End Enum

    Partial Public Class FtpTransferProgressEventArgs
        Inherits EventArgs
        Public ReadOnly Property BytesTransferred As Long
        Public Sub New(bytesTransferred As Long)
            Me.BytesTransferred = bytesTransferred
        End Sub
    End Class

    Partial Public Class FtpException
        Inherits Exception
        Public Sub New(message As String, inner As Exception)
            MyBase.New(message, inner)
        End Sub
    End Class

    Partial Public Class FtpBatchTransferException
        Inherits Exception
        Public Sub New(message As String, inner As Exception)
            MyBase.New(message, inner)
        End Sub
    End Class

    Partial Public Class Ftp
        Implements IDisposable

        Private Cliente As FtpClient
        Private Servidor As String

        ' Milliseconds a connection or a transfer may wait.
        Public Property Timeout As Integer = 60000
        Public Property TransferType As FtpTransferType = FtpTransferType.Binary
        Public Event TransferProgress As EventHandler(Of FtpTransferProgressEventArgs)

        Public Sub Connect(serverName As String)
            Disconnect()
            Servidor = serverName
        End Sub

        ' FluentFTP opens and authenticates the control connection in one step, so the connection
        ' is made here, with the server given to Connect.
        Public Sub Login(userName As String, password As String)
            Ejecutar(Sub()
                         Cliente = New FtpClient(Servidor, userName, password)
                         Cliente.Config.ConnectTimeout = Timeout
                         Cliente.Config.ReadTimeout = Timeout
                         Cliente.Config.DataConnectionConnectTimeout = Timeout
                         Cliente.Config.DataConnectionReadTimeout = Timeout
                         Cliente.Connect()
                     End Sub)
        End Sub

        ' The local FTP server has no folder for an order until a file goes into it (the vendor's
        ' server has each order's folders), so the upload makes it.
        Public Function PutFile(localPath As String, remotePath As String) As Long
            Dim Bytes As Long
            Ejecutar(Sub()
                         Cliente.Config.UploadDataType = If(TransferType = FtpTransferType.Binary, FtpDataType.Binary, FtpDataType.ASCII)
                         Dim Estado = Cliente.UploadFile(localPath, remotePath, FtpRemoteExists.Overwrite, True, FtpVerify.None,
                                                         Sub(p As FtpProgress)
                                                             Bytes = p.TransferredBytes
                                                             RaiseEvent TransferProgress(Me, New FtpTransferProgressEventArgs(Bytes))
                                                         End Sub)
                         If Estado <> FtpStatus.Success Then Throw New System.IO.IOException("Upload of " & localPath & " to " & remotePath & " failed.")
                     End Sub)
            Return Bytes
        End Function

        Public Sub Delete(remotePath As String, traversalMode As Global.Rebex.IO.TraversalMode)
            Ejecutar(Sub() Cliente.DeleteFile(remotePath))
        End Sub

        ' Drops the connection without waiting for the server: what a failed transfer leaves.
        Public Sub Abort()
            If Cliente IsNot Nothing Then Cliente.Dispose()
            Cliente = Nothing
        End Sub

        Public Sub Disconnect()
            If Cliente IsNot Nothing AndAlso Cliente.IsConnected Then
                Try
                    Cliente.Disconnect()
                Catch ex As Exception
                End Try
            End If
            Abort()
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            Disconnect()
        End Sub

        Private Sub Ejecutar(accion As Action)
            If Servidor Is Nothing Then Throw New FtpException("Not connected.", Nothing)
            Try
                accion()
            Catch ex As Exception When Not TypeOf ex Is Global.Rebex.Net.FtpException
                Throw New Global.Rebex.Net.FtpException(ex.Message, ex)
            End Try
        End Sub

    End Class

End Namespace
