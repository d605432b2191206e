' Event handlers that act on the Panel1 control picked by controlSeleccionado, changing its font
' or setting its text on Enter, and print a JPEG snapshot of the whole panel.
Partial Public Class EditorPublicidad
    Inherits System.Windows.Forms.Form

    ' Cambia el "estilo" del Texto
    Private Sub SimpleButton_Estilo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton_Estilo.Click
        Dim fd As New FontDialog
        ' With no selected control the handler exits before the dialog opens.
        If Me.Panel1.Controls.Item(controlSeleccionado) Is Nothing Then Exit Sub
        ' Preloading the current font makes the dialog open on it, and Cancel leaves it unchanged.
        fd.Font = Me.Panel1.Controls.Item(controlSeleccionado).Font
        If fd.ShowDialog() = DialogResult.OK Then
            Me.Panel1.Controls.Item(controlSeleccionado).Font = fd.Font
        End If
    End Sub

    Private Sub Picture_Impresora_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Picture_Impresora.Click

        ' The bitmap is sized to the panel so the snapshot covers all of it.
        Dim bit As New Bitmap(Panel1.Width, Panel1.Height)
        Dibuja_Panel(Panel1, bit, New Rectangle(0, 0, Panel1.Width, Panel1.Height))
        bit.Save(Ruta & "ImpresionPB.jpg", Imaging.ImageFormat.Jpeg)

        MsgBox("Impresion Finalizada")

        ' The shell "Print" verb sends the saved file to whatever handler is registered for JPEG
        ' files.
        Using proceso As New Process
            With proceso
                .StartInfo.FileName = Ruta & "ImpresionPB.jpg"         'File name with full path name
                .StartInfo.Verb = "Print"                       'Name of the method of the file handler
                .Start()                                        'Now start this up
            End With
        End Using

    End Sub

    Private Sub TextBox_Texto_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox_Texto.KeyPress
        ' Only Enter copies the typed text into the selected control.
        If e.KeyChar = Convert.ToChar(Keys.Enter) And Me.Panel1.Controls.Item(controlSeleccionado) IsNot Nothing Then
            Me.Panel1.Controls.Item(controlSeleccionado).Text = Me.TextBox_Texto.Text
        End If
    End Sub

End Class
