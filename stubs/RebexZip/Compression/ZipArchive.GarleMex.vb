' Stand-in for Rebex ZIP's ZipArchive (not Rebex code): Add, which GarleMex (002) calls to pack a
' document before uploading it, handing on to System.IO.Compression like the rest of this class.
Namespace Global.Rebex.IO.Compression

    Partial Public Class ZipArchive

        ''' <summary>
        ''' Puts the file in the archive (made if missing) under its own name, the text after the
        ''' last "\" or "/" (the programs' Windows paths are single names in the run folder).
        ''' </summary>
        Public Function Add(ByVal archivo As String) As ArchiveOperationResult
            Dim Nombre = archivo.Substring(archivo.LastIndexOfAny({"\"c, "/"c}) + 1)
            Using Zip = System.IO.Compression.ZipFile.Open(Ruta, System.IO.Compression.ZipArchiveMode.Update)
                Dim Anterior = Zip.GetEntry(Nombre)
                If Anterior IsNot Nothing Then Anterior.Delete()
                System.IO.Compression.ZipFileExtensions.CreateEntryFromFile(Zip, archivo, Nombre)
            End Using
            Avisa(ArchiveOperationStep.Compressed, 1, 1)
            Avisa(ArchiveOperationStep.Finished, 1, 1)
            Return New ArchiveOperationResult
        End Function

    End Class

End Namespace
