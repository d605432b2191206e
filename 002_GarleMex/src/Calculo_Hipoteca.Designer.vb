<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Calculo_Hipoteca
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Text_Capital = New System.Windows.Forms.TextBox()
        Me.Text_InteresAnua = New System.Windows.Forms.TextBox()
        Me.Text_NumeroAños = New System.Windows.Forms.TextBox()
        Me.Combo_PagosAnuales = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.Text_Cuota = New System.Windows.Forms.TextBox()
        Me.Text_TotalIntereses = New System.Windows.Forms.TextBox()
        Me.SimpleButton_Calcular = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton_Cerrar = New DevExpress.XtraEditors.SimpleButton()
        Me.SuspendLayout()
        '
        'Labels
        '
        Me.Label1.Location = New System.Drawing.Point(20, 23)
        Me.Label1.Size = New System.Drawing.Size(130, 20)
        Me.Label1.Text = "Capital :"
        Me.Label2.Location = New System.Drawing.Point(20, 53)
        Me.Label2.Size = New System.Drawing.Size(130, 20)
        Me.Label2.Text = "Interés Anual (%) :"
        Me.Label3.Location = New System.Drawing.Point(20, 83)
        Me.Label3.Size = New System.Drawing.Size(130, 20)
        Me.Label3.Text = "Número de Años :"
        Me.Label4.Location = New System.Drawing.Point(20, 113)
        Me.Label4.Size = New System.Drawing.Size(130, 20)
        Me.Label4.Text = "Pagos Anuales :"
        Me.Label5.Location = New System.Drawing.Point(20, 183)
        Me.Label5.Size = New System.Drawing.Size(130, 20)
        Me.Label5.Text = "Cuota :"
        Me.Label6.Location = New System.Drawing.Point(20, 213)
        Me.Label6.Size = New System.Drawing.Size(130, 20)
        Me.Label6.Text = "Total Intereses :"
        '
        'Datos
        '
        Me.Text_Capital.Location = New System.Drawing.Point(160, 20)
        Me.Text_Capital.Size = New System.Drawing.Size(140, 20)
        Me.Text_Capital.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Text_InteresAnua.Location = New System.Drawing.Point(160, 50)
        Me.Text_InteresAnua.Size = New System.Drawing.Size(140, 20)
        Me.Text_InteresAnua.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Text_NumeroAños.Location = New System.Drawing.Point(160, 80)
        Me.Text_NumeroAños.Size = New System.Drawing.Size(140, 20)
        Me.Text_NumeroAños.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Combo_PagosAnuales.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Combo_PagosAnuales.Location = New System.Drawing.Point(160, 110)
        Me.Combo_PagosAnuales.Size = New System.Drawing.Size(140, 20)
        Me.Combo_PagosAnuales.Properties.Items.AddRange(New Object() {"12", "6", "4", "3", "2", "1"})
        Me.Text_Cuota.Location = New System.Drawing.Point(160, 180)
        Me.Text_Cuota.ReadOnly = True
        Me.Text_Cuota.Size = New System.Drawing.Size(140, 20)
        Me.Text_Cuota.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Text_TotalIntereses.Location = New System.Drawing.Point(160, 210)
        Me.Text_TotalIntereses.ReadOnly = True
        Me.Text_TotalIntereses.Size = New System.Drawing.Size(140, 20)
        Me.Text_TotalIntereses.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Botones
        '
        Me.SimpleButton_Calcular.Location = New System.Drawing.Point(160, 143)
        Me.SimpleButton_Calcular.Size = New System.Drawing.Size(140, 23)
        Me.SimpleButton_Calcular.Text = "Calcular"
        Me.SimpleButton_Cerrar.Location = New System.Drawing.Point(160, 245)
        Me.SimpleButton_Cerrar.Size = New System.Drawing.Size(140, 23)
        Me.SimpleButton_Cerrar.Text = "Cerrar"
        '
        'Calculo_Hipoteca
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(330, 285)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label1, Me.Label2, Me.Label3, Me.Label4, Me.Label5, Me.Label6, Me.Text_Capital, Me.Text_InteresAnua, Me.Text_NumeroAños, Me.Combo_PagosAnuales, Me.Text_Cuota, Me.Text_TotalIntereses, Me.SimpleButton_Calcular, Me.SimpleButton_Cerrar})
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "Calculo_Hipoteca"
        Me.Text = "Cálculo de Hipoteca"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Text_Capital As System.Windows.Forms.TextBox
    Friend WithEvents Text_InteresAnua As System.Windows.Forms.TextBox
    Friend WithEvents Text_NumeroAños As System.Windows.Forms.TextBox
    Friend WithEvents Combo_PagosAnuales As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents Text_Cuota As System.Windows.Forms.TextBox
    Friend WithEvents Text_TotalIntereses As System.Windows.Forms.TextBox
    Friend WithEvents SimpleButton_Calcular As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton_Cerrar As DevExpress.XtraEditors.SimpleButton
End Class
