<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Cambio_Claves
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Cambio_Claves))
        Me.Button1 = New System.Windows.Forms.Button
        Me.Text_PswNew = New System.Windows.Forms.TextBox
        Me.Text_UsrNew = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Text_PswOld = New System.Windows.Forms.TextBox
        Me.Text_UsrOld = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Text_Pedido = New System.Windows.Forms.TextBox
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.TextBox_Email = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.ComboBox_PedirClave = New System.Windows.Forms.ComboBox
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Button2 = New System.Windows.Forms.Button
        Me.Text_Psw = New System.Windows.Forms.TextBox
        Me.Text_Usr = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label_DEMO = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(350, 264)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(169, 34)
        Me.Button1.TabIndex = 10
        Me.Button1.Text = "Modificar"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Text_PswNew
        '
        Me.Text_PswNew.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text_PswNew.Location = New System.Drawing.Point(336, 94)
        Me.Text_PswNew.Name = "Text_PswNew"
        Me.Text_PswNew.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.Text_PswNew.Size = New System.Drawing.Size(280, 26)
        Me.Text_PswNew.TabIndex = 9
        '
        'Text_UsrNew
        '
        Me.Text_UsrNew.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text_UsrNew.Location = New System.Drawing.Point(336, 62)
        Me.Text_UsrNew.Name = "Text_UsrNew"
        Me.Text_UsrNew.Size = New System.Drawing.Size(280, 26)
        Me.Text_UsrNew.TabIndex = 8
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(234, 98)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(96, 19)
        Me.Label2.TabIndex = 7
        Me.Label2.Text = "Password :"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(251, 66)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(79, 19)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "Usuario :"
        '
        'Text_PswOld
        '
        Me.Text_PswOld.Location = New System.Drawing.Point(652, 101)
        Me.Text_PswOld.Name = "Text_PswOld"
        Me.Text_PswOld.Size = New System.Drawing.Size(175, 20)
        Me.Text_PswOld.TabIndex = 12
        Me.Text_PswOld.Visible = False
        '
        'Text_UsrOld
        '
        Me.Text_UsrOld.Location = New System.Drawing.Point(652, 70)
        Me.Text_UsrOld.Name = "Text_UsrOld"
        Me.Text_UsrOld.Size = New System.Drawing.Size(175, 20)
        Me.Text_UsrOld.TabIndex = 11
        Me.Text_UsrOld.Visible = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial", 14.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(309, 21)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(261, 22)
        Me.Label3.TabIndex = 13
        Me.Label3.Text = "Ponga los datos de Acceso"
        '
        'Text_Pedido
        '
        Me.Text_Pedido.Location = New System.Drawing.Point(652, 35)
        Me.Text_Pedido.Name = "Text_Pedido"
        Me.Text_Pedido.Size = New System.Drawing.Size(175, 20)
        Me.Text_Pedido.TabIndex = 14
        Me.Text_Pedido.Visible = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(12, 40)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(200, 99)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 1
        Me.PictureBox1.TabStop = False
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.ForeColor = System.Drawing.Color.Maroon
        Me.Label7.Location = New System.Drawing.Point(235, 145)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(377, 13)
        Me.Label7.TabIndex = 23
        Me.Label7.Text = "El password tiene que estar formado por 8 caracteres como mínimo y contener"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.ForeColor = System.Drawing.Color.Maroon
        Me.Label4.Location = New System.Drawing.Point(235, 158)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(192, 13)
        Me.Label4.TabIndex = 24
        Me.Label4.Text = "números y letras en el mismo password."
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.White
        Me.PictureBox2.Location = New System.Drawing.Point(336, 126)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(280, 16)
        Me.PictureBox2.TabIndex = 25
        Me.PictureBox2.TabStop = False
        Me.PictureBox2.Visible = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(228, 218)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(58, 19)
        Me.Label5.TabIndex = 26
        Me.Label5.Text = "eMail :"
        '
        'TextBox_Email
        '
        Me.TextBox_Email.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Email.Location = New System.Drawing.Point(292, 214)
        Me.TextBox_Email.Name = "TextBox_Email"
        Me.TextBox_Email.Size = New System.Drawing.Size(348, 26)
        Me.TextBox_Email.TabIndex = 28
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(235, 186)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(278, 15)
        Me.Label6.TabIndex = 29
        Me.Label6.Text = "Pedir Usuario y Clave cada vez que se acceda :  "
        '
        'ComboBox_PedirClave
        '
        Me.ComboBox_PedirClave.FormattingEnabled = True
        Me.ComboBox_PedirClave.Location = New System.Drawing.Point(519, 184)
        Me.ComboBox_PedirClave.Name = "ComboBox_PedirClave"
        Me.ComboBox_PedirClave.Size = New System.Drawing.Size(51, 21)
        Me.ComboBox_PedirClave.TabIndex = 30
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Button2)
        Me.Panel1.Controls.Add(Me.Text_Psw)
        Me.Panel1.Controls.Add(Me.Text_Usr)
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Controls.Add(Me.Label9)
        Me.Panel1.Location = New System.Drawing.Point(556, 264)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(422, 294)
        Me.Panel1.TabIndex = 42
        '
        'Button2
        '
        Me.Button2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.Location = New System.Drawing.Point(181, 130)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(175, 34)
        Me.Button2.TabIndex = 46
        Me.Button2.Text = "Acceder"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Text_Psw
        '
        Me.Text_Psw.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text_Psw.Location = New System.Drawing.Point(180, 88)
        Me.Text_Psw.Name = "Text_Psw"
        Me.Text_Psw.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.Text_Psw.Size = New System.Drawing.Size(175, 26)
        Me.Text_Psw.TabIndex = 45
        '
        'Text_Usr
        '
        Me.Text_Usr.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text_Usr.Location = New System.Drawing.Point(181, 56)
        Me.Text_Usr.Name = "Text_Usr"
        Me.Text_Usr.Size = New System.Drawing.Size(175, 26)
        Me.Text_Usr.TabIndex = 44
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(78, 92)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(96, 19)
        Me.Label8.TabIndex = 43
        Me.Label8.Text = "Password :"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(95, 60)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(79, 19)
        Me.Label9.TabIndex = 42
        Me.Label9.Text = "Usuario :"
        '
        'Label_DEMO
        '
        Me.Label_DEMO.Font = New System.Drawing.Font("Microsoft Sans Serif", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_DEMO.ForeColor = System.Drawing.Color.Blue
        Me.Label_DEMO.Location = New System.Drawing.Point(12, 221)
        Me.Label_DEMO.Name = "Label_DEMO"
        Me.Label_DEMO.Size = New System.Drawing.Size(200, 36)
        Me.Label_DEMO.TabIndex = 43
        Me.Label_DEMO.Text = "DEMO"
        Me.Label_DEMO.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label_DEMO.Visible = False
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.ForeColor = System.Drawing.Color.Maroon
        Me.Label10.Location = New System.Drawing.Point(291, 243)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(296, 13)
        Me.Label10.TabIndex = 44
        Me.Label10.Text = "El eMail le permitirá recuperar  el usuario y la clave si la olvida"
        '
        'Cambio_Claves
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(647, 310)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label_DEMO)
        Me.Controls.Add(Me.ComboBox_PedirClave)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.TextBox_Email)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Text_Pedido)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Text_PswOld)
        Me.Controls.Add(Me.Text_UsrOld)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Text_PswNew)
        Me.Controls.Add(Me.Text_UsrNew)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Cambio_Claves"
        Me.Text = "Cambio de Claves"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Text_PswNew As System.Windows.Forms.TextBox
    Friend WithEvents Text_UsrNew As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Text_PswOld As System.Windows.Forms.TextBox
    Friend WithEvents Text_UsrOld As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Text_Pedido As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TextBox_Email As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents ComboBox_PedirClave As System.Windows.Forms.ComboBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Text_Psw As System.Windows.Forms.TextBox
    Friend WithEvents Text_Usr As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label_DEMO As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
End Class
