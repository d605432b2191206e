' Stand-in for Rebex ZIP's ZipArchive (not Rebex code): the members the programs call, handing
' on to System.IO.Compression. Other helpers add members in their own Partial files.
Imports System.IO
Imports System.IO.Compression

Namespace Global.Rebex.IO.Compression

    Public Enum ArchiveOperationStep
        EntryInit
        Downloading
        EntryExtracting
        EntryFinished
        FileCompleted
        Compressed
        OperationCompleted
        Finished
    End Enum

    Public Enum ArchiveActionOnExistingFile
        OverwriteAll = 2
    End Enum

    Partial Public Class ArchiveOperationResult
    End Class

    Partial Public Class ZipProgressChangedEventArgs
        Inherits EventArgs
        Public Property ProgressPercentage As Integer
        Public Property OperationStep As ArchiveOperationStep
    End Class

    ' The archive is the zip file at Ruta, opened by each operation.
    Partial Public Class ZipArchive
        Implements IDisposable

        Friend ReadOnly Ruta As String

        Public Event ProgressChanged As EventHandler(Of ZipProgressChangedEventArgs)

        Public Sub New(ByVal archivo As String)
            Ruta = archivo
        End Sub

        Friend Sub Avisa(ByVal paso As ArchiveOperationStep, ByVal hecho As Integer, ByVal total As Integer)
            RaiseEvent ProgressChanged(Me, New ZipProgressChangedEventArgs With {.OperationStep = paso, .ProgressPercentage = If(total = 0, 100, hecho * 100 \ total)})
        End Sub

        ' The programs name Windows folders such as C:\X\Data whose files are single names
        ' "C:\X\Data\file" in the run folder, so an entry goes there under that name.
        Public Function ExtractAll(ByVal destino As String, ByVal accion As ArchiveActionOnExistingFile) As ArchiveOperationResult
            Using Zip = ZipFile.OpenRead(Ruta)
                Dim Hechas = 0
                For Each Entrada In Zip.Entries
                    Avisa(ArchiveOperationStep.EntryInit, Hechas, Zip.Entries.Count)
                    Dim Fichero = If(destino.Contains("\"), destino.TrimEnd("\"c) & "\" & Entrada.FullName.Replace("/", "\"), Path.Combine(destino, Entrada.FullName))
                    If Entrada.Name <> "" AndAlso (accion = ArchiveActionOnExistingFile.OverwriteAll OrElse Not File.Exists(Fichero)) Then
                        If Not destino.Contains("\") Then Directory.CreateDirectory(Path.GetDirectoryName(Fichero))
                        Entrada.ExtractToFile(Fichero, True)
                    End If
                    Hechas += 1
                Next
                Avisa(ArchiveOperationStep.OperationCompleted, Hechas, Zip.Entries.Count)
            End Using
            Return New ArchiveOperationResult
        End Function

        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub

    End Class

End Namespace
