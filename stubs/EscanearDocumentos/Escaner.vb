' Plain stand-in for the scanner program (EscanearDocumentos.exe, TWAIN on Windows) that GarleMex's
' cards start; not the vendor's program. It "scans" one blank page: a white JPEG in the folder the
' cards wait on, C:\LorleTorCloud\Documentos\Scan\Documento_Escaneado (in the working folder, as the
' programs name it), then writes the mark the cards poll for, FIN_Documento_ESCANEADO.dat, whose
' first 100-character record is the page's file name.
Public Module Escaner

    Structure Estructura_A100
        <VBFixedString(100)> Public A100 As String
    End Structure

    Public Sub Main()
        Dim Carpeta As String = "C:\LorleTorCloud\Documentos\Scan\Documento_Escaneado\"
        Dim Nombre As String = "Documento_Escaneado_" & Format(Now, "yyyyMMdd_HHmmss") & ".jpg"
        Using Pagina As New Bitmap(850, 1100)
            Using Hoja = Graphics.FromImage(Pagina)
                Hoja.Clear(Color.White)
            End Using
            Pagina.Save(Carpeta & Nombre, Imaging.ImageFormat.Jpeg)
        End Using
        Dim Marca As New Estructura_A100 With {.A100 = Nombre}
        FileOpen(1, Carpeta & "FIN_Documento_ESCANEADO.dat", OpenMode.Random, OpenAccess.Write, OpenShare.Shared, Len(Marca))
        FilePut(1, Marca, 1)
        FileClose(1)
    End Sub

End Module
