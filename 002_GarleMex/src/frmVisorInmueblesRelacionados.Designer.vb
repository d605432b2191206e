<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmVisorInmueblesRelacionados
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.Picture_logoCliente = New System.Windows.Forms.PictureBox
        Me.ListView_Lista_Inmuebles = New System.Windows.Forms.ListView
        Me.TipoInmueble = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.AñoConstruccion = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.Localidad = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.estado = New System.Windows.Forms.ColumnHeader
        Me.Referencia = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.Label_Titulo = New System.Windows.Forms.Label
        Me.Label_Nombre_Cliente = New System.Windows.Forms.Label
        Me.Button_Cerrar = New DevExpress.XtraEditors.SimpleButton
        Me.Button_Ver_Seleccionado = New DevExpress.XtraEditors.SimpleButton
        Me.Timer_Refrescar_Inmuebles = New System.Windows.Forms.Timer(Me.components)
        CType(Me.Picture_logoCliente, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Picture_logoCliente
        '
        Me.Picture_logoCliente.Image = My.Resources.Resources.Logo_Lorletor1
        Me.Picture_logoCliente.Location = New System.Drawing.Point(417, 12)
        Me.Picture_logoCliente.Name = "Picture_logoCliente"
        Me.Picture_logoCliente.Size = New System.Drawing.Size(120, 56)
        Me.Picture_logoCliente.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Picture_logoCliente.TabIndex = 23
        Me.Picture_logoCliente.TabStop = False
        '
        'ListView_Lista_Inmuebles
        '
        Me.ListView_Lista_Inmuebles.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.TipoInmueble, Me.AñoConstruccion, Me.Localidad, Me.estado, Me.Referencia})
        Me.ListView_Lista_Inmuebles.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListView_Lista_Inmuebles.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ListView_Lista_Inmuebles.GridLines = True
        Me.ListView_Lista_Inmuebles.Location = New System.Drawing.Point(12, 98)
        Me.ListView_Lista_Inmuebles.Name = "ListView_Lista_Inmuebles"
        Me.ListView_Lista_Inmuebles.Size = New System.Drawing.Size(525, 227)
        Me.ListView_Lista_Inmuebles.TabIndex = 132
        Me.ListView_Lista_Inmuebles.UseCompatibleStateImageBehavior = False
        Me.ListView_Lista_Inmuebles.View = System.Windows.Forms.View.Details
        '
        'TipoInmueble
        '
        Me.TipoInmueble.Text = "Tipo de Inmueble"
        Me.TipoInmueble.Width = 150
        '
        'AñoConstruccion
        '
        Me.AñoConstruccion.Text = "Año de Construcción"
        Me.AñoConstruccion.Width = 150
        '
        'Localidad
        '
        Me.Localidad.DisplayIndex = 3
        Me.Localidad.Text = "Localidad"
        Me.Localidad.Width = 150
        '
        'estado
        '
        Me.estado.DisplayIndex = 4
        Me.estado.Text = "Estado"
        Me.estado.Width = 150
        '
        'Referencia
        '
        Me.Referencia.DisplayIndex = 2
        Me.Referencia.Text = "Referencia"
        Me.Referencia.Width = 0
        '
        'Label_Titulo
        '
        Me.Label_Titulo.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Titulo.Location = New System.Drawing.Point(12, 9)
        Me.Label_Titulo.Name = "Label_Titulo"
        Me.Label_Titulo.Size = New System.Drawing.Size(289, 45)
        Me.Label_Titulo.TabIndex = 133
        Me.Label_Titulo.Text = "Inmuebles relacionados con:"
        Me.Label_Titulo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_Nombre_Cliente
        '
        Me.Label_Nombre_Cliente.AutoSize = True
        Me.Label_Nombre_Cliente.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Nombre_Cliente.ForeColor = System.Drawing.Color.Red
        Me.Label_Nombre_Cliente.Location = New System.Drawing.Point(52, 50)
        Me.Label_Nombre_Cliente.Name = "Label_Nombre_Cliente"
        Me.Label_Nombre_Cliente.Size = New System.Drawing.Size(249, 18)
        Me.Label_Nombre_Cliente.TabIndex = 134
        Me.Label_Nombre_Cliente.Text = "Juan Pérez García"
        '
        'Button_Cerrar
        '
        Me.Button_Cerrar.Appearance.BackColor = System.Drawing.Color.Black
        Me.Button_Cerrar.Appearance.BackColor2 = System.Drawing.Color.Gainsboro
        Me.Button_Cerrar.Appearance.ForeColor = System.Drawing.Color.White
        Me.Button_Cerrar.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.Button_Cerrar.Appearance.Options.UseBackColor = True
        Me.Button_Cerrar.Appearance.Options.UseForeColor = True
        Me.Button_Cerrar.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.Button_Cerrar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_Cerrar.Location = New System.Drawing.Point(429, 332)
        Me.Button_Cerrar.Name = "Button_Cerrar"
        Me.Button_Cerrar.Size = New System.Drawing.Size(108, 18)
        Me.Button_Cerrar.TabIndex = 146
        Me.Button_Cerrar.Text = "Cerrar"
        '
        'Button_Ver_Seleccionado
        '
        Me.Button_Ver_Seleccionado.Appearance.BackColor = System.Drawing.Color.Black
        Me.Button_Ver_Seleccionado.Appearance.BackColor2 = System.Drawing.Color.Gainsboro
        Me.Button_Ver_Seleccionado.Appearance.ForeColor = System.Drawing.Color.White
        Me.Button_Ver_Seleccionado.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.Button_Ver_Seleccionado.Appearance.Options.UseBackColor = True
        Me.Button_Ver_Seleccionado.Appearance.Options.UseForeColor = True
        Me.Button_Ver_Seleccionado.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.Button_Ver_Seleccionado.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_Ver_Seleccionado.Location = New System.Drawing.Point(315, 332)
        Me.Button_Ver_Seleccionado.Name = "Button_Ver_Seleccionado"
        Me.Button_Ver_Seleccionado.Size = New System.Drawing.Size(108, 18)
        Me.Button_Ver_Seleccionado.TabIndex = 145
        Me.Button_Ver_Seleccionado.Text = "Ver Inmueble"
        '
        'frmVisorInmueblesRelacionados
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(549, 362)
        Me.Controls.Add(Me.Button_Cerrar)
        Me.Controls.Add(Me.Button_Ver_Seleccionado)
        Me.Controls.Add(Me.Label_Nombre_Cliente)
        Me.Controls.Add(Me.Label_Titulo)
        Me.Controls.Add(Me.ListView_Lista_Inmuebles)
        Me.Controls.Add(Me.Picture_logoCliente)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(565, 400)
        Me.MinimumSize = New System.Drawing.Size(565, 400)
        Me.Name = "frmVisorInmueblesRelacionados"
        Me.Text = "Inmuebles Relacionados."
        CType(Me.Picture_logoCliente, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Picture_logoCliente As System.Windows.Forms.PictureBox
    Friend WithEvents ListView_Lista_Inmuebles As System.Windows.Forms.ListView
    Friend WithEvents TipoInmueble As System.Windows.Forms.ColumnHeader
    Friend WithEvents AñoConstruccion As System.Windows.Forms.ColumnHeader
    Friend WithEvents Referencia As System.Windows.Forms.ColumnHeader
    Friend WithEvents Label_Titulo As System.Windows.Forms.Label
    Friend WithEvents Label_Nombre_Cliente As System.Windows.Forms.Label
    Friend WithEvents Localidad As System.Windows.Forms.ColumnHeader
    Friend WithEvents Button_Cerrar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Button_Ver_Seleccionado As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Timer_Refrescar_Inmuebles As System.Windows.Forms.Timer
    Friend WithEvents estado As System.Windows.Forms.ColumnHeader
End Class
