<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_Impresion_Listado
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
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.Text1 = New System.Windows.Forms.TextBox
        Me.Combo14 = New System.Windows.Forms.ComboBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.Check1 = New System.Windows.Forms.CheckBox
        Me.Check2 = New System.Windows.Forms.CheckBox
        Me.Check5 = New System.Windows.Forms.CheckBox
        Me.Check3 = New System.Windows.Forms.CheckBox
        Me.Check4 = New System.Windows.Forms.CheckBox
        Me.Check6 = New System.Windows.Forms.CheckBox
        Me.Picture3_1 = New System.Windows.Forms.PictureBox
        Me.Picture3_0 = New System.Windows.Forms.PictureBox
        Me.Image3 = New System.Windows.Forms.PictureBox
        Me.Image1 = New System.Windows.Forms.PictureBox
        Me.Image2 = New System.Windows.Forms.PictureBox
        Me.Image4 = New System.Windows.Forms.PictureBox
        Me.UserControl11 = New System.Windows.Forms.PictureBox
        Me.CMDialog1 = New System.Windows.Forms.PictureBox
        Me.Margen_R = New System.Windows.Forms.PictureBox
        Me.Margen_L = New System.Windows.Forms.PictureBox
        Me.L1 = New System.Windows.Forms.PictureBox
        Me.Barra1 = New System.Windows.Forms.PictureBox
        Me.Margen_C = New System.Windows.Forms.PictureBox
        Me.Margen_D = New System.Windows.Forms.PictureBox
        Me.Margen_U = New System.Windows.Forms.PictureBox
        Me.Picture1_0 = New System.Windows.Forms.PictureBox
        Me.Picture1_1 = New System.Windows.Forms.PictureBox
        Me.Picture2 = New System.Windows.Forms.PictureBox
        Me.Command3D27 = New System.Windows.Forms.TextBox
        Me.UserControlBotonExt722 = New System.Windows.Forms.TextBox
        CType(Me.Picture3_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picture3_0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Image3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Image1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Image2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Image4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UserControl11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CMDialog1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Margen_R, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Margen_L, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.L1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Barra1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Margen_C, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Margen_D, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Margen_U, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picture1_0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picture1_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picture2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Text1
        '
        Me.Text1.Location = New System.Drawing.Point(124, 52)
        Me.Text1.Name = "Text1"
        Me.Text1.Size = New System.Drawing.Size(59, 20)
        Me.Text1.TabIndex = 28
        '
        'Combo14
        '
        Me.Combo14.FormattingEnabled = True
        Me.Combo14.Location = New System.Drawing.Point(388, 12)
        Me.Combo14.Name = "Combo14"
        Me.Combo14.Size = New System.Drawing.Size(272, 21)
        Me.Combo14.TabIndex = 29
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(283, 15)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(99, 13)
        Me.Label7.TabIndex = 158
        Me.Label7.Text = "Encabezado de:"
        '
        'Check1
        '
        Me.Check1.AutoSize = True
        Me.Check1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Check1.Location = New System.Drawing.Point(286, 44)
        Me.Check1.Name = "Check1"
        Me.Check1.Size = New System.Drawing.Size(208, 17)
        Me.Check1.TabIndex = 161
        Me.Check1.Text = "Incluir ENCABEZADO DE LISTA"
        Me.Check1.UseVisualStyleBackColor = True
        '
        'Check2
        '
        Me.Check2.AutoSize = True
        Me.Check2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Check2.Location = New System.Drawing.Point(286, 67)
        Me.Check2.Name = "Check2"
        Me.Check2.Size = New System.Drawing.Size(178, 17)
        Me.Check2.TabIndex = 162
        Me.Check2.Text = "Incluir Toda la Información"
        Me.Check2.UseVisualStyleBackColor = True
        '
        'Check5
        '
        Me.Check5.AutoSize = True
        Me.Check5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Check5.Location = New System.Drawing.Point(286, 90)
        Me.Check5.Name = "Check5"
        Me.Check5.Size = New System.Drawing.Size(158, 17)
        Me.Check5.TabIndex = 163
        Me.Check5.Text = "Incluir Nº de elementos"
        Me.Check5.UseVisualStyleBackColor = True
        '
        'Check3
        '
        Me.Check3.AutoSize = True
        Me.Check3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Check3.Location = New System.Drawing.Point(502, 44)
        Me.Check3.Name = "Check3"
        Me.Check3.Size = New System.Drawing.Size(157, 17)
        Me.Check3.TabIndex = 164
        Me.Check3.Text = "Separadores Verticales"
        Me.Check3.UseVisualStyleBackColor = True
        '
        'Check4
        '
        Me.Check4.AutoSize = True
        Me.Check4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Check4.Location = New System.Drawing.Point(502, 67)
        Me.Check4.Name = "Check4"
        Me.Check4.Size = New System.Drawing.Size(147, 17)
        Me.Check4.TabIndex = 165
        Me.Check4.Text = "Columnas en Páginas"
        Me.Check4.UseVisualStyleBackColor = True
        '
        'Check6
        '
        Me.Check6.AutoSize = True
        Me.Check6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Check6.Location = New System.Drawing.Point(502, 90)
        Me.Check6.Name = "Check6"
        Me.Check6.Size = New System.Drawing.Size(99, 17)
        Me.Check6.TabIndex = 166
        Me.Check6.Text = "Incluir Filtros"
        Me.Check6.UseVisualStyleBackColor = True
        '
        'Picture3_1
        '
        Me.Picture3_1.Image = My.Resources.Resources.pagH_des
        Me.Picture3_1.Location = New System.Drawing.Point(989, 26)
        Me.Picture3_1.Name = "Picture3_1"
        Me.Picture3_1.Size = New System.Drawing.Size(104, 85)
        Me.Picture3_1.TabIndex = 168
        Me.Picture3_1.TabStop = False
        '
        'Picture3_0
        '
        Me.Picture3_0.Image = My.Resources.Resources.pagV1
        Me.Picture3_0.Location = New System.Drawing.Point(893, 11)
        Me.Picture3_0.Name = "Picture3_0"
        Me.Picture3_0.Size = New System.Drawing.Size(90, 100)
        Me.Picture3_0.TabIndex = 167
        Me.Picture3_0.TabStop = False
        '
        'Image3
        '
        Me.Image3.Image = My.Resources.Resources.adelanteTodo_SS
        Me.Image3.Location = New System.Drawing.Point(214, 51)
        Me.Image3.Name = "Image3"
        Me.Image3.Size = New System.Drawing.Size(45, 22)
        Me.Image3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Image3.TabIndex = 33
        Me.Image3.TabStop = False
        '
        'Image1
        '
        Me.Image1.Image = My.Resources.Resources.adelante_SS
        Me.Image1.Location = New System.Drawing.Point(189, 52)
        Me.Image1.Name = "Image1"
        Me.Image1.Size = New System.Drawing.Size(19, 21)
        Me.Image1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Image1.TabIndex = 32
        Me.Image1.TabStop = False
        '
        'Image2
        '
        Me.Image2.Image = My.Resources.Resources.atras_SS
        Me.Image2.Location = New System.Drawing.Point(99, 51)
        Me.Image2.Name = "Image2"
        Me.Image2.Size = New System.Drawing.Size(19, 21)
        Me.Image2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Image2.TabIndex = 31
        Me.Image2.TabStop = False
        '
        'Image4
        '
        Me.Image4.Image = My.Resources.Resources.atrasTodo_SS
        Me.Image4.Location = New System.Drawing.Point(48, 51)
        Me.Image4.Name = "Image4"
        Me.Image4.Size = New System.Drawing.Size(45, 22)
        Me.Image4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Image4.TabIndex = 30
        Me.Image4.TabStop = False
        '
        'UserControl11
        '
        Me.UserControl11.BackColor = System.Drawing.Color.White
        Me.UserControl11.Location = New System.Drawing.Point(48, 12)
        Me.UserControl11.Name = "UserControl11"
        Me.UserControl11.Size = New System.Drawing.Size(180, 24)
        Me.UserControl11.TabIndex = 11
        Me.UserControl11.TabStop = False
        '
        'CMDialog1
        '
        Me.CMDialog1.Location = New System.Drawing.Point(1110, 125)
        Me.CMDialog1.Name = "CMDialog1"
        Me.CMDialog1.Size = New System.Drawing.Size(80, 32)
        Me.CMDialog1.TabIndex = 10
        Me.CMDialog1.TabStop = False
        '
        'Margen_R
        '
        Me.Margen_R.Image = My.Resources.Resources.img3
        Me.Margen_R.Location = New System.Drawing.Point(363, 151)
        Me.Margen_R.Name = "Margen_R"
        Me.Margen_R.Size = New System.Drawing.Size(9, 24)
        Me.Margen_R.TabIndex = 8
        Me.Margen_R.TabStop = False
        '
        'Margen_L
        '
        Me.Margen_L.Image = My.Resources.Resources.img3
        Me.Margen_L.Location = New System.Drawing.Point(305, 151)
        Me.Margen_L.Name = "Margen_L"
        Me.Margen_L.Size = New System.Drawing.Size(9, 24)
        Me.Margen_L.TabIndex = 7
        Me.Margen_L.TabStop = False
        '
        'L1
        '
        Me.L1.BackColor = System.Drawing.Color.White
        Me.L1.Location = New System.Drawing.Point(205, 150)
        Me.L1.Name = "L1"
        Me.L1.Size = New System.Drawing.Size(324, 13)
        Me.L1.TabIndex = 9
        Me.L1.TabStop = False
        '
        'Barra1
        '
        Me.Barra1.Image = My.Resources.Resources.regla
        Me.Barra1.Location = New System.Drawing.Point(82, 129)
        Me.Barra1.Name = "Barra1"
        Me.Barra1.Size = New System.Drawing.Size(1004, 15)
        Me.Barra1.TabIndex = 6
        Me.Barra1.TabStop = False
        '
        'Margen_C
        '
        Me.Margen_C.Image = My.Resources.Resources.img2
        Me.Margen_C.Location = New System.Drawing.Point(290, 311)
        Me.Margen_C.Name = "Margen_C"
        Me.Margen_C.Size = New System.Drawing.Size(9, 18)
        Me.Margen_C.TabIndex = 5
        Me.Margen_C.TabStop = False
        '
        'Margen_D
        '
        Me.Margen_D.Image = My.Resources.Resources.img1
        Me.Margen_D.Location = New System.Drawing.Point(183, 342)
        Me.Margen_D.Name = "Margen_D"
        Me.Margen_D.Size = New System.Drawing.Size(18, 9)
        Me.Margen_D.TabIndex = 4
        Me.Margen_D.TabStop = False
        '
        'Margen_U
        '
        Me.Margen_U.Image = My.Resources.Resources.img1
        Me.Margen_U.Location = New System.Drawing.Point(183, 311)
        Me.Margen_U.Name = "Margen_U"
        Me.Margen_U.Size = New System.Drawing.Size(18, 9)
        Me.Margen_U.TabIndex = 3
        Me.Margen_U.TabStop = False
        '
        'Picture1_0
        '
        Me.Picture1_0.BackColor = System.Drawing.Color.White
        Me.Picture1_0.Location = New System.Drawing.Point(109, 243)
        Me.Picture1_0.Name = "Picture1_0"
        Me.Picture1_0.Size = New System.Drawing.Size(826, 1168)
        Me.Picture1_0.TabIndex = 1
        Me.Picture1_0.TabStop = False
        '
        'Picture1_1
        '
        Me.Picture1_1.BackColor = System.Drawing.Color.White
        Me.Picture1_1.Location = New System.Drawing.Point(42, 180)
        Me.Picture1_1.Name = "Picture1_1"
        Me.Picture1_1.Size = New System.Drawing.Size(1168, 826)
        Me.Picture1_1.TabIndex = 2
        Me.Picture1_1.TabStop = False
        '
        'Picture2
        '
        Me.Picture2.Location = New System.Drawing.Point(29, 117)
        Me.Picture2.Name = "Picture2"
        Me.Picture2.Size = New System.Drawing.Size(1211, 966)
        Me.Picture2.TabIndex = 0
        Me.Picture2.TabStop = False
        '
        'Command3D27
        '
        Me.Command3D27.Location = New System.Drawing.Point(693, 15)
        Me.Command3D27.Name = "Command3D27"
        Me.Command3D27.Size = New System.Drawing.Size(182, 20)
        Me.Command3D27.TabIndex = 169
        Me.Command3D27.Visible = False
        '
        'UserControlBotonExt722
        '
        Me.UserControlBotonExt722.Location = New System.Drawing.Point(693, 41)
        Me.UserControlBotonExt722.Name = "UserControlBotonExt722"
        Me.UserControlBotonExt722.Size = New System.Drawing.Size(182, 20)
        Me.UserControlBotonExt722.TabIndex = 170
        Me.UserControlBotonExt722.Visible = False
        '
        'frm_Impresion_Listado
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1269, 915)
        Me.Controls.Add(Me.UserControlBotonExt722)
        Me.Controls.Add(Me.Command3D27)
        Me.Controls.Add(Me.Picture3_1)
        Me.Controls.Add(Me.Picture3_0)
        Me.Controls.Add(Me.Check6)
        Me.Controls.Add(Me.Check4)
        Me.Controls.Add(Me.Check3)
        Me.Controls.Add(Me.Check5)
        Me.Controls.Add(Me.Check2)
        Me.Controls.Add(Me.Check1)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Image3)
        Me.Controls.Add(Me.Image1)
        Me.Controls.Add(Me.Image2)
        Me.Controls.Add(Me.Image4)
        Me.Controls.Add(Me.Combo14)
        Me.Controls.Add(Me.Text1)
        Me.Controls.Add(Me.UserControl11)
        Me.Controls.Add(Me.CMDialog1)
        Me.Controls.Add(Me.Margen_R)
        Me.Controls.Add(Me.Margen_L)
        Me.Controls.Add(Me.L1)
        Me.Controls.Add(Me.Barra1)
        Me.Controls.Add(Me.Margen_C)
        Me.Controls.Add(Me.Margen_D)
        Me.Controls.Add(Me.Margen_U)
        Me.Controls.Add(Me.Picture1_0)
        Me.Controls.Add(Me.Picture1_1)
        Me.Controls.Add(Me.Picture2)
        Me.Name = "frm_Impresion_Listado"
        Me.Text = "frm_Impresion_Listado"
        CType(Me.Picture3_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Picture3_0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Image3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Image1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Image2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Image4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UserControl11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CMDialog1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Margen_R, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Margen_L, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.L1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Barra1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Margen_C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Margen_D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Margen_U, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Picture1_0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Picture1_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Picture2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Picture2 As System.Windows.Forms.PictureBox
    Friend WithEvents Picture1_0 As System.Windows.Forms.PictureBox
    Friend WithEvents Picture1_1 As System.Windows.Forms.PictureBox
    Friend WithEvents Margen_U As System.Windows.Forms.PictureBox
    Friend WithEvents Margen_D As System.Windows.Forms.PictureBox
    Friend WithEvents Margen_C As System.Windows.Forms.PictureBox
    Friend WithEvents Barra1 As System.Windows.Forms.PictureBox
    Friend WithEvents Margen_L As System.Windows.Forms.PictureBox
    Friend WithEvents Margen_R As System.Windows.Forms.PictureBox
    Friend WithEvents L1 As System.Windows.Forms.PictureBox
    Friend WithEvents CMDialog1 As System.Windows.Forms.PictureBox
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents UserControl11 As System.Windows.Forms.PictureBox
    Friend WithEvents Text1 As System.Windows.Forms.TextBox
    Friend WithEvents Combo14 As System.Windows.Forms.ComboBox
    Friend WithEvents Image4 As System.Windows.Forms.PictureBox
    Friend WithEvents Image2 As System.Windows.Forms.PictureBox
    Friend WithEvents Image1 As System.Windows.Forms.PictureBox
    Friend WithEvents Image3 As System.Windows.Forms.PictureBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Check1 As System.Windows.Forms.CheckBox
    Friend WithEvents Check2 As System.Windows.Forms.CheckBox
    Friend WithEvents Check5 As System.Windows.Forms.CheckBox
    Friend WithEvents Check3 As System.Windows.Forms.CheckBox
    Friend WithEvents Check4 As System.Windows.Forms.CheckBox
    Friend WithEvents Check6 As System.Windows.Forms.CheckBox
    Friend WithEvents Picture3_0 As System.Windows.Forms.PictureBox
    Friend WithEvents Picture3_1 As System.Windows.Forms.PictureBox
    Friend WithEvents Command3D27 As System.Windows.Forms.TextBox
    Friend WithEvents UserControlBotonExt722 As System.Windows.Forms.TextBox
End Class
