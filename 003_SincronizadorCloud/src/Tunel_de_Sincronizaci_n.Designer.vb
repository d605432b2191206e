<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Tunel_de_Sincronización
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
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

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Tunel_de_Sincronización))
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.Abrir = New System.Windows.Forms.ToolStripMenuItem
        Me.Claves = New System.Windows.Forms.ToolStripMenuItem
        Me.Permisos = New System.Windows.Forms.ToolStripMenuItem
        Me.CargaLogotipo = New System.Windows.Forms.ToolStripMenuItem
        Me.VisorServidorCloud = New System.Windows.Forms.ToolStripMenuItem
        Me.Cerrar = New System.Windows.Forms.ToolStripMenuItem
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.ListBox2 = New System.Windows.Forms.ListBox
        Me.TextBox4 = New System.Windows.Forms.TextBox
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Button3 = New System.Windows.Forms.Button
        Me.ListBox1 = New System.Windows.Forms.ListBox
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.Picture_Led = New System.Windows.Forms.PictureBox
        Me.Pict_LedVerde = New System.Windows.Forms.PictureBox
        Me.Pict_LedAmarillo = New System.Windows.Forms.PictureBox
        Me.Pict_LedGris = New System.Windows.Forms.PictureBox
        Me.ListBox3 = New System.Windows.Forms.ListBox
        Me.NotifyIcon1 = New System.Windows.Forms.NotifyIcon(Me.components)
        Me.Picture_Server = New System.Windows.Forms.PictureBox
        Me.PictureServerCloud = New System.Windows.Forms.PictureBox
        Me.PictureServerLocal = New System.Windows.Forms.PictureBox
        Me.Label_DEMO = New System.Windows.Forms.Label
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.Picture_Led, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pict_LedVerde, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pict_LedAmarillo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pict_LedGris, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picture_Server, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureServerCloud, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureServerLocal, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = Global.Sincronizador_Cloud.My.Resources.Resources.LogoFondo
        Me.PictureBox1.Location = New System.Drawing.Point(12, 12)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(180, 60)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Abrir, Me.Claves, Me.Permisos, Me.CargaLogotipo, Me.VisorServidorCloud, Me.Cerrar})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(220, 136)
        '
        'Abrir
        '
        Me.Abrir.Name = "Abrir"
        Me.Abrir.Size = New System.Drawing.Size(219, 22)
        Me.Abrir.Text = "Abrir"
        '
        'Claves
        '
        Me.Claves.Name = "Claves"
        Me.Claves.Size = New System.Drawing.Size(219, 22)
        Me.Claves.Text = "Cambiar Usuario y Clave"
        '
        'Permisos
        '
        Me.Permisos.Name = "Permisos"
        Me.Permisos.Size = New System.Drawing.Size(219, 22)
        Me.Permisos.Text = "Permisos de los Usuarios"
        '
        'CargaLogotipo
        '
        Me.CargaLogotipo.Name = "CargaLogotipo"
        Me.CargaLogotipo.Size = New System.Drawing.Size(219, 22)
        Me.CargaLogotipo.Text = "Cargar Logotipo"
        '
        'VisorServidorCloud
        '
        Me.VisorServidorCloud.Name = "VisorServidorCloud"
        Me.VisorServidorCloud.Size = New System.Drawing.Size(219, 22)
        Me.VisorServidorCloud.Text = "Visor del Servidor Cloud"
        '
        'Cerrar
        '
        Me.Cerrar.Name = "Cerrar"
        Me.Cerrar.Size = New System.Drawing.Size(219, 22)
        Me.Cerrar.Text = "Cerrar"
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 1000
        '
        'Timer2
        '
        Me.Timer2.Interval = 1000
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.ListBox2)
        Me.Panel1.Controls.Add(Me.TextBox4)
        Me.Panel1.Controls.Add(Me.TextBox3)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.Button3)
        Me.Panel1.Controls.Add(Me.ListBox1)
        Me.Panel1.Controls.Add(Me.Button2)
        Me.Panel1.Controls.Add(Me.Button1)
        Me.Panel1.Controls.Add(Me.TextBox2)
        Me.Panel1.Controls.Add(Me.TextBox1)
        Me.Panel1.Location = New System.Drawing.Point(12, 170)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(536, 180)
        Me.Panel1.TabIndex = 1
        Me.Panel1.Visible = False
        '
        'ListBox1
        '
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.Location = New System.Drawing.Point(3, 3)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(150, 173)
        Me.ListBox1.TabIndex = 0
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(160, 8)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(49, 13)
        Me.Label3.TabIndex = 1
        Me.Label3.Text = "Usuario :"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(230, 5)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(140, 20)
        Me.TextBox1.TabIndex = 2
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(160, 34)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(55, 13)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "Permisos :"
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(230, 31)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(300, 20)
        Me.TextBox2.TabIndex = 4
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(230, 57)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(60, 20)
        Me.TextBox3.TabIndex = 5
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(296, 57)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(234, 20)
        Me.TextBox4.TabIndex = 6
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(160, 83)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(120, 23)
        Me.Button1.TabIndex = 7
        Me.Button1.Text = "Ver Permisos"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(285, 83)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(120, 23)
        Me.Button2.TabIndex = 8
        Me.Button2.Text = "Guardar Permisos"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(410, 83)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(120, 23)
        Me.Button3.TabIndex = 9
        Me.Button3.Text = "Cambiar SubAgente"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'ListBox2
        '
        Me.ListBox2.FormattingEnabled = True
        Me.ListBox2.Location = New System.Drawing.Point(160, 112)
        Me.ListBox2.Name = "ListBox2"
        Me.ListBox2.Size = New System.Drawing.Size(370, 56)
        Me.ListBox2.TabIndex = 10
        '
        'Picture_Led
        '
        Me.Picture_Led.Image = Global.Sincronizador_Cloud.My.Resources.Resources.LedApagado
        Me.Picture_Led.Location = New System.Drawing.Point(520, 12)
        Me.Picture_Led.Name = "Picture_Led"
        Me.Picture_Led.Size = New System.Drawing.Size(24, 24)
        Me.Picture_Led.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Picture_Led.TabIndex = 2
        Me.Picture_Led.TabStop = False
        '
        'Pict_LedVerde
        '
        Me.Pict_LedVerde.Image = Global.Sincronizador_Cloud.My.Resources.Resources.LedVerde
        Me.Pict_LedVerde.Location = New System.Drawing.Point(520, 40)
        Me.Pict_LedVerde.Name = "Pict_LedVerde"
        Me.Pict_LedVerde.Size = New System.Drawing.Size(24, 24)
        Me.Pict_LedVerde.TabIndex = 3
        Me.Pict_LedVerde.TabStop = False
        Me.Pict_LedVerde.Visible = False
        '
        'Pict_LedAmarillo
        '
        Me.Pict_LedAmarillo.Image = Global.Sincronizador_Cloud.My.Resources.Resources.LedAmarillo
        Me.Pict_LedAmarillo.Location = New System.Drawing.Point(520, 68)
        Me.Pict_LedAmarillo.Name = "Pict_LedAmarillo"
        Me.Pict_LedAmarillo.Size = New System.Drawing.Size(24, 24)
        Me.Pict_LedAmarillo.TabIndex = 4
        Me.Pict_LedAmarillo.TabStop = False
        Me.Pict_LedAmarillo.Visible = False
        '
        'Pict_LedGris
        '
        Me.Pict_LedGris.Image = Global.Sincronizador_Cloud.My.Resources.Resources.LedApagado
        Me.Pict_LedGris.Location = New System.Drawing.Point(520, 96)
        Me.Pict_LedGris.Name = "Pict_LedGris"
        Me.Pict_LedGris.Size = New System.Drawing.Size(24, 24)
        Me.Pict_LedGris.TabIndex = 5
        Me.Pict_LedGris.TabStop = False
        Me.Pict_LedGris.Visible = False
        '
        'ListBox3
        '
        Me.ListBox3.FormattingEnabled = True
        Me.ListBox3.Location = New System.Drawing.Point(200, 12)
        Me.ListBox3.Name = "ListBox3"
        Me.ListBox3.Size = New System.Drawing.Size(310, 147)
        Me.ListBox3.TabIndex = 6
        '
        'NotifyIcon1
        '
        Me.NotifyIcon1.ContextMenuStrip = Me.ContextMenuStrip1
        Me.NotifyIcon1.Icon = CType(resources.GetObject("NotifyIcon1.Icon"), System.Drawing.Icon)
        Me.NotifyIcon1.Text = "Tunel Agent Cloud"
        '
        'Picture_Server
        '
        Me.Picture_Server.Location = New System.Drawing.Point(12, 80)
        Me.Picture_Server.Name = "Picture_Server"
        Me.Picture_Server.Size = New System.Drawing.Size(80, 80)
        Me.Picture_Server.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Picture_Server.TabIndex = 7
        Me.Picture_Server.TabStop = False
        '
        'PictureServerCloud
        '
        Me.PictureServerCloud.Image = Global.Sincronizador_Cloud.My.Resources.Resources.ServidorCloud01
        Me.PictureServerCloud.Location = New System.Drawing.Point(100, 80)
        Me.PictureServerCloud.Name = "PictureServerCloud"
        Me.PictureServerCloud.Size = New System.Drawing.Size(40, 40)
        Me.PictureServerCloud.TabIndex = 8
        Me.PictureServerCloud.TabStop = False
        Me.PictureServerCloud.Visible = False
        '
        'PictureServerLocal
        '
        Me.PictureServerLocal.Image = Global.Sincronizador_Cloud.My.Resources.Resources.ServidorLocal01
        Me.PictureServerLocal.Location = New System.Drawing.Point(145, 80)
        Me.PictureServerLocal.Name = "PictureServerLocal"
        Me.PictureServerLocal.Size = New System.Drawing.Size(40, 40)
        Me.PictureServerLocal.TabIndex = 9
        Me.PictureServerLocal.TabStop = False
        Me.PictureServerLocal.Visible = False
        '
        'Label_DEMO
        '
        Me.Label_DEMO.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_DEMO.ForeColor = System.Drawing.Color.Blue
        Me.Label_DEMO.Location = New System.Drawing.Point(100, 130)
        Me.Label_DEMO.Name = "Label_DEMO"
        Me.Label_DEMO.Size = New System.Drawing.Size(95, 26)
        Me.Label_DEMO.TabIndex = 10
        Me.Label_DEMO.Text = "DEMO"
        Me.Label_DEMO.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label_DEMO.Visible = False
        '
        'Tunel_de_Sincronización
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Azure
        Me.ClientSize = New System.Drawing.Size(560, 360)
        Me.Controls.Add(Me.Label_DEMO)
        Me.Controls.Add(Me.PictureServerLocal)
        Me.Controls.Add(Me.PictureServerCloud)
        Me.Controls.Add(Me.Picture_Server)
        Me.Controls.Add(Me.ListBox3)
        Me.Controls.Add(Me.Pict_LedGris)
        Me.Controls.Add(Me.Pict_LedAmarillo)
        Me.Controls.Add(Me.Pict_LedVerde)
        Me.Controls.Add(Me.Picture_Led)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Tunel_de_Sincronización"
        Me.ShowInTaskbar = False
        Me.Text = "Tunel Agent Cloud"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.Picture_Led, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pict_LedVerde, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pict_LedAmarillo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pict_LedGris, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Picture_Server, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureServerCloud, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureServerLocal, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Abrir As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Claves As System.Windows.Forms.ToolStripMenuItem
End Class
