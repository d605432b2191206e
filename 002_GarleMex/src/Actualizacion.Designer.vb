<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Actualizacion
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label_Version = New System.Windows.Forms.Label()
        Me.Button_Aceptar = New DevExpress.XtraEditors.SimpleButton()
        Me.SuspendLayout()
        Me.Label_Version.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label_Version.Location = New System.Drawing.Point(20, 20)
        Me.Label_Version.Size = New System.Drawing.Size(400, 50)
        Me.Label_Version.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Button_Aceptar.Location = New System.Drawing.Point(160, 85)
        Me.Button_Aceptar.Size = New System.Drawing.Size(120, 25)
        Me.Button_Aceptar.Text = "Aceptar"
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(440, 125)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label_Version, Me.Button_Aceptar})
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "Actualizacion"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Actualización"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label_Version As System.Windows.Forms.Label
    Friend WithEvents Button_Aceptar As DevExpress.XtraEditors.SimpleButton
End Class
