''' <summary>
''' The update notice that the menu's timer opens once, 3 s after the menu: when the upgrade
''' program has left a new version (record 2 of Ultimo_Upgrade_LorleTor.dat starting "NUEVO"), it
''' says so until the user accepts it, which marks the record "VISTO"; otherwise it closes at once.
''' </summary>
Public Class Actualizacion

    Private Ultima_Modificacion As Estructura_Ultima_Modificacion

    Private Sub Actualizacion_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Dim Fichero As Integer = FreeFile()

        FileOpen(Fichero, Ruta & "Ultimo_Upgrade_LorleTor.dat", OpenMode.Random, OpenAccess.ReadWrite, OpenShare.Shared, Len(Ultima_Modificacion))
        If LOF(Fichero) >= 2 * Len(Ultima_Modificacion) Then FileGet(Fichero, Ultima_Modificacion, 2)
        FileClose(Fichero)

        If Mid(Ultima_Modificacion.Ultima_Modificacion, 1, 5) <> "NUEVO" Then
            Close()
            Exit Sub
        End If
        Label_Version.Text = "Se ha instalado una nueva versión del programa : " & Mid(Ultima_Modificacion.Ultima_Modificacion, 6).Trim
    End Sub

    Private Sub Button_Aceptar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Aceptar.Click
        Dim Fichero As Integer = FreeFile()

        Ultima_Modificacion.Ultima_Modificacion = "VISTO" & Mid(Ultima_Modificacion.Ultima_Modificacion, 6)
        FileOpen(Fichero, Ruta & "Ultimo_Upgrade_LorleTor.dat", OpenMode.Random, OpenAccess.ReadWrite, OpenShare.Shared, Len(Ultima_Modificacion))
        FilePut(Fichero, Ultima_Modificacion, 2)
        FileClose(Fichero)
        Close()
    End Sub

End Class
