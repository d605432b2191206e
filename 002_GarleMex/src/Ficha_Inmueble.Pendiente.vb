' Members that Ficha_Inmueble's code uses and no file holds: placeholders, only so that 002 builds.
' Each is written from its callers with issue 7 (properties).
Partial Public Class Ficha_Inmueble

    Private Sub Lista_Documentos()
        Throw New NotImplementedException()
    End Sub

    Private Sub Lista_Videos()
        Throw New NotImplementedException()
    End Sub

    Private Sub Lista_Fotos_Miniatura()
        Throw New NotImplementedException()
    End Sub

    Private Sub cargarCombos()
        Throw New NotImplementedException()
    End Sub

    Private Sub cargaInmuebleEdiatar(ByVal Referencia As String)
        Throw New NotImplementedException()
    End Sub

    Private Sub Carga_Propietario_Inicial()
        Throw New NotImplementedException()
    End Sub

    Private Sub Carga_Visitas_Inmueble()
        Throw New NotImplementedException()
    End Sub

    Private Sub Carga_Arrendatarios_en_Lista(ByVal Referencias As String)
        Throw New NotImplementedException()
    End Sub

    Private Sub Carga_Compradores_en_Lista(ByVal Referencias As String)
        Throw New NotImplementedException()
    End Sub

    Private Sub Guardar_Inmueble()
        Throw New NotImplementedException()
    End Sub

    Private Sub Button_GuardarInmueble_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Throw New NotImplementedException()
    End Sub

    Private Sub SimpleButton13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Throw New NotImplementedException()
    End Sub

    Private Sub SimpleButton_SubirFoto_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Throw New NotImplementedException()
    End Sub

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Throw New NotImplementedException()
    End Sub

    Private Sub PictureBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Throw New NotImplementedException()
    End Sub

    Private Sub PictureBox3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Throw New NotImplementedException()
    End Sub

    Private Sub PictureBox4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Throw New NotImplementedException()
    End Sub

    Private Sub PictureBox5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Throw New NotImplementedException()
    End Sub

    Private Sub PictureBox6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Throw New NotImplementedException()
    End Sub

    Private Sub PictureBox7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Throw New NotImplementedException()
    End Sub

    Private Sub PictureBox8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Throw New NotImplementedException()
    End Sub

    Private Sub PictureBox9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Throw New NotImplementedException()
    End Sub

    Private Function Chequea_si_existe_el_Nombre_2(ByVal Nombre As String) As String
        Throw New NotImplementedException()
    End Function

    Private Function Comprime_Documento_Nuevo(ByVal NombreFichero As String, ByVal RutayNombreFichero As String) As String
        Throw New NotImplementedException()
    End Function

    Private Function Sube_Documento_Nuevo(ByVal NombreFichero As String, ByVal RutayNombreFichero As String) As String
        Throw New NotImplementedException()
    End Function

    Private Function Comprime_Video_Nuevo(ByVal NombreFichero As String, ByVal RutayNombreFichero As String) As String
        Throw New NotImplementedException()
    End Function

    Private Function Sube_Video_Nuevo(ByVal NombreFichero As String, ByVal RutayNombreFichero As String) As String
        Throw New NotImplementedException()
    End Function

    Private Sub Descarga_TipoDocumento_Inmobiliaria(ByVal Nombre_Documento As String)
        Throw New NotImplementedException()
    End Sub

    Public Sub client_TransferProgress(ByVal sender As Object, ByVal e As Rebex.Net.FtpTransferProgressEventArgs)
        Throw New NotImplementedException()
    End Sub

    Public Sub client_TransferProgress_Video(ByVal sender As Object, ByVal e As Rebex.Net.FtpTransferProgressEventArgs)
        Throw New NotImplementedException()
    End Sub

    Public Sub archive_ProgressChanged(ByVal sender As Object, ByVal e As Rebex.IO.Compression.ZipProgressChangedEventArgs)
        Throw New NotImplementedException()
    End Sub

End Class
