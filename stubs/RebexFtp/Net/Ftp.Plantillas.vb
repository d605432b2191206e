' Stand-in for Rebex FTP's client (not Rebex code): the rename that GarleMex's tools (002) call
' for the agency's document templates, handing on to FluentFTP like the rest of this class.
Namespace Global.Rebex.Net
    Partial Public Class Ftp
        Public Sub Rename(fromPath As String, toPath As String)
            Ejecutar(Sub() Cliente.Rename(fromPath, toPath))
        End Sub
    End Class
End Namespace
