<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Envio_SMS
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
    Me.components = New System.ComponentModel.Container()
    Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Envio_SMS))
    Me.Button1 = New System.Windows.Forms.Button()
    Me.Button2 = New System.Windows.Forms.Button()
    Me.Button3 = New System.Windows.Forms.Button()
    Me.Button4 = New System.Windows.Forms.Button()
    Me.TextBox_Mensaje_SMS = New System.Windows.Forms.TextBox()
    Me.ListView1 = New System.Windows.Forms.ListView()
    Me.Apellidos = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
    Me.Movil = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
    Me.EnvioSMS = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
    Me.Num = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
    Me.TextBox_DE = New System.Windows.Forms.TextBox()
    Me.TextBox_AL = New System.Windows.Forms.TextBox()
    Me.Button_ENVIA_SMS = New System.Windows.Forms.Button()
    Me.Label1 = New System.Windows.Forms.Label()
    Me.ListView2 = New System.Windows.Forms.ListView()
    Me.Modelo = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
    Me.Ruta = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
    Me.Label2 = New System.Windows.Forms.Label()
    Me.Label3 = New System.Windows.Forms.Label()
    Me.Button5 = New System.Windows.Forms.Button()
    Me.Button6 = New System.Windows.Forms.Button()
    Me.Button7 = New System.Windows.Forms.Button()
    Me.Button8 = New System.Windows.Forms.Button()
    Me.TextBox1 = New System.Windows.Forms.TextBox()
    Me.TextBox2 = New System.Windows.Forms.TextBox()
    Me.Button9 = New System.Windows.Forms.Button()
    Me.Button10 = New System.Windows.Forms.Button()
    Me.TextBox3 = New System.Windows.Forms.TextBox()
    Me.Button11 = New System.Windows.Forms.Button()
    Me.Label4 = New System.Windows.Forms.Label()
    Me.Label_SMS_Disponibles = New System.Windows.Forms.Label()
    Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
    Me.ProgressBarControl1 = New DevExpress.XtraEditors.ProgressBarControl()
    Me.Label5 = New System.Windows.Forms.Label()
    Me.Label_Seleccionados = New System.Windows.Forms.Label()
    Me.Button12 = New System.Windows.Forms.Button()
    Me.Button13 = New System.Windows.Forms.Button()
    Me.Label_Resultado = New System.Windows.Forms.Label()
    Me.Label_SMS_tenemos = New System.Windows.Forms.Label()
    Me.Button14 = New System.Windows.Forms.Button()
    Me.Button15 = New System.Windows.Forms.Button()
    Me.CheckBox1 = New System.Windows.Forms.CheckBox()
    Me.PictureBox4 = New System.Windows.Forms.PictureBox()
    Me.PictureBox2 = New System.Windows.Forms.PictureBox()
    Me.PictureBox_LedVerde = New System.Windows.Forms.PictureBox()
    Me.PictureBox_LedNegro = New System.Windows.Forms.PictureBox()
    Me.PictureBox_Led = New System.Windows.Forms.PictureBox()
    Me.PictureBox1 = New System.Windows.Forms.PictureBox()
    CType(Me.ProgressBarControl1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.PictureBox_LedVerde, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.PictureBox_LedNegro, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.PictureBox_Led, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.SuspendLayout()
    '
    'Button1
    '
    Me.Button1.Location = New System.Drawing.Point(413, 97)
    Me.Button1.Name = "Button1"
    Me.Button1.Size = New System.Drawing.Size(296, 25)
    Me.Button1.TabIndex = 1
    Me.Button1.Text = "Crear un Nuevo modelo de SMS"
    Me.Button1.UseVisualStyleBackColor = True
    '
    'Button2
    '
    Me.Button2.Location = New System.Drawing.Point(413, 127)
    Me.Button2.Name = "Button2"
    Me.Button2.Size = New System.Drawing.Size(296, 25)
    Me.Button2.TabIndex = 2
    Me.Button2.Text = "Editar el modelo de SMS seleccionado"
    Me.Button2.UseVisualStyleBackColor = True
    '
    'Button3
    '
    Me.Button3.Location = New System.Drawing.Point(413, 157)
    Me.Button3.Name = "Button3"
    Me.Button3.Size = New System.Drawing.Size(296, 25)
    Me.Button3.TabIndex = 3
    Me.Button3.Text = "Borrar el modelo de SMS seleccionado"
    Me.Button3.UseVisualStyleBackColor = True
    '
    'Button4
    '
    Me.Button4.Location = New System.Drawing.Point(40, 337)
    Me.Button4.Name = "Button4"
    Me.Button4.Size = New System.Drawing.Size(300, 25)
    Me.Button4.TabIndex = 4
    Me.Button4.Text = "Seleccionar todos los Clientes con Movil"
    Me.Button4.UseVisualStyleBackColor = True
    '
    'TextBox_Mensaje_SMS
    '
    Me.TextBox_Mensaje_SMS.Location = New System.Drawing.Point(58, 155)
    Me.TextBox_Mensaje_SMS.Multiline = True
    Me.TextBox_Mensaje_SMS.Name = "TextBox_Mensaje_SMS"
    Me.TextBox_Mensaje_SMS.Size = New System.Drawing.Size(254, 88)
    Me.TextBox_Mensaje_SMS.TabIndex = 5
    '
    'ListView1
    '
    Me.ListView1.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.Apellidos, Me.Movil, Me.EnvioSMS, Me.Num})
    Me.ListView1.Cursor = System.Windows.Forms.Cursors.Hand
    Me.ListView1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.ListView1.ForeColor = System.Drawing.Color.Blue
    Me.ListView1.FullRowSelect = True
    Me.ListView1.GridLines = True
    Me.ListView1.HideSelection = False
    Me.ListView1.Location = New System.Drawing.Point(40, 410)
    Me.ListView1.Name = "ListView1"
    Me.ListView1.Size = New System.Drawing.Size(669, 198)
    Me.ListView1.TabIndex = 6
    Me.ListView1.UseCompatibleStateImageBehavior = False
    Me.ListView1.View = System.Windows.Forms.View.Details
    '
    'Apellidos
    '
    Me.Apellidos.Text = "Nombre y Apellidos"
    Me.Apellidos.Width = 380
    '
    'Movil
    '
    Me.Movil.Text = "Movil"
    Me.Movil.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    Me.Movil.Width = 80
    '
    'EnvioSMS
    '
    Me.EnvioSMS.Text = "Resultado Envio SMS"
    Me.EnvioSMS.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    Me.EnvioSMS.Width = 180
    '
    'Num
    '
    Me.Num.Text = "Numero"
    Me.Num.Width = 0
    '
    'TextBox_DE
    '
    Me.TextBox_DE.Location = New System.Drawing.Point(228, 106)
    Me.TextBox_DE.MaxLength = 11
    Me.TextBox_DE.Name = "TextBox_DE"
    Me.TextBox_DE.Size = New System.Drawing.Size(84, 20)
    Me.TextBox_DE.TabIndex = 7
    '
    'TextBox_AL
    '
    Me.TextBox_AL.Location = New System.Drawing.Point(228, 129)
    Me.TextBox_AL.MaxLength = 11
    Me.TextBox_AL.Name = "TextBox_AL"
    Me.TextBox_AL.Size = New System.Drawing.Size(84, 20)
    Me.TextBox_AL.TabIndex = 8
    '
    'Button_ENVIA_SMS
    '
    Me.Button_ENVIA_SMS.Location = New System.Drawing.Point(115, 284)
    Me.Button_ENVIA_SMS.Name = "Button_ENVIA_SMS"
    Me.Button_ENVIA_SMS.Size = New System.Drawing.Size(160, 27)
    Me.Button_ENVIA_SMS.TabIndex = 9
    Me.Button_ENVIA_SMS.Text = "Enviar SMS"
    Me.Button_ENVIA_SMS.UseVisualStyleBackColor = True
    '
    'Label1
    '
    Me.Label1.AutoSize = True
    Me.Label1.Location = New System.Drawing.Point(413, 185)
    Me.Label1.Name = "Label1"
    Me.Label1.Size = New System.Drawing.Size(127, 13)
    Me.Label1.TabIndex = 11
    Me.Label1.Text = "Lista de modelos de SMS"
    '
    'ListView2
    '
    Me.ListView2.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.Modelo, Me.Ruta})
    Me.ListView2.FullRowSelect = True
    Me.ListView2.HideSelection = False
    Me.ListView2.Location = New System.Drawing.Point(416, 201)
    Me.ListView2.MultiSelect = False
    Me.ListView2.Name = "ListView2"
    Me.ListView2.Size = New System.Drawing.Size(293, 160)
    Me.ListView2.TabIndex = 12
    Me.ListView2.UseCompatibleStateImageBehavior = False
    Me.ListView2.View = System.Windows.Forms.View.Details
    '
    'Modelo
    '
    Me.Modelo.Text = "Modelos de mensajes "
    Me.Modelo.Width = 265
    '
    'Ruta
    '
    Me.Ruta.Text = "Ruta del Modelo"
    Me.Ruta.Width = 1
    '
    'Label2
    '
    Me.Label2.AutoSize = True
    Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label2.Location = New System.Drawing.Point(199, 109)
    Me.Label2.Name = "Label2"
    Me.Label2.Size = New System.Drawing.Size(23, 13)
    Me.Label2.TabIndex = 15
    Me.Label2.Text = "De"
    '
    'Label3
    '
    Me.Label3.AutoSize = True
    Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label3.Location = New System.Drawing.Point(188, 132)
    Me.Label3.Name = "Label3"
    Me.Label3.Size = New System.Drawing.Size(34, 13)
    Me.Label3.TabIndex = 16
    Me.Label3.Text = "Al nº"
    '
    'Button5
    '
    Me.Button5.Location = New System.Drawing.Point(883, 13)
    Me.Button5.Name = "Button5"
    Me.Button5.Size = New System.Drawing.Size(166, 24)
    Me.Button5.TabIndex = 17
    Me.Button5.Text = "Alta Cliente"
    Me.Button5.UseVisualStyleBackColor = True
    Me.Button5.Visible = False
    '
    'Button6
    '
    Me.Button6.Location = New System.Drawing.Point(883, 73)
    Me.Button6.Name = "Button6"
    Me.Button6.Size = New System.Drawing.Size(166, 24)
    Me.Button6.TabIndex = 18
    Me.Button6.Text = "Alta Paquete"
    Me.Button6.UseVisualStyleBackColor = True
    Me.Button6.Visible = False
    '
    'Button7
    '
    Me.Button7.Location = New System.Drawing.Point(883, 104)
    Me.Button7.Name = "Button7"
    Me.Button7.Size = New System.Drawing.Size(166, 23)
    Me.Button7.TabIndex = 19
    Me.Button7.Text = "Ver Num. SMS disponibles"
    Me.Button7.UseVisualStyleBackColor = True
    Me.Button7.Visible = False
    '
    'Button8
    '
    Me.Button8.Location = New System.Drawing.Point(883, 134)
    Me.Button8.Name = "Button8"
    Me.Button8.Size = New System.Drawing.Size(166, 24)
    Me.Button8.TabIndex = 20
    Me.Button8.Text = "Consumir SMS"
    Me.Button8.UseVisualStyleBackColor = True
    Me.Button8.Visible = False
    '
    'TextBox1
    '
    Me.TextBox1.Location = New System.Drawing.Point(883, 164)
    Me.TextBox1.Name = "TextBox1"
    Me.TextBox1.Size = New System.Drawing.Size(166, 20)
    Me.TextBox1.TabIndex = 21
    Me.TextBox1.Visible = False
    '
    'TextBox2
    '
    Me.TextBox2.Location = New System.Drawing.Point(1056, 134)
    Me.TextBox2.Name = "TextBox2"
    Me.TextBox2.Size = New System.Drawing.Size(66, 20)
    Me.TextBox2.TabIndex = 22
    Me.TextBox2.Visible = False
    '
    'Button9
    '
    Me.Button9.Location = New System.Drawing.Point(883, 43)
    Me.Button9.Name = "Button9"
    Me.Button9.Size = New System.Drawing.Size(166, 24)
    Me.Button9.TabIndex = 23
    Me.Button9.Text = "Situacion Cliente"
    Me.Button9.UseVisualStyleBackColor = True
    Me.Button9.Visible = False
    '
    'Button10
    '
    Me.Button10.Location = New System.Drawing.Point(883, 190)
    Me.Button10.Name = "Button10"
    Me.Button10.Size = New System.Drawing.Size(166, 24)
    Me.Button10.TabIndex = 24
    Me.Button10.Text = "Envia_SMS"
    Me.Button10.UseVisualStyleBackColor = True
    Me.Button10.Visible = False
    '
    'TextBox3
    '
    Me.TextBox3.Location = New System.Drawing.Point(1056, 190)
    Me.TextBox3.Name = "TextBox3"
    Me.TextBox3.Size = New System.Drawing.Size(66, 20)
    Me.TextBox3.TabIndex = 25
    Me.TextBox3.Visible = False
    '
    'Button11
    '
    Me.Button11.Location = New System.Drawing.Point(883, 220)
    Me.Button11.Name = "Button11"
    Me.Button11.Size = New System.Drawing.Size(166, 24)
    Me.Button11.TabIndex = 26
    Me.Button11.Text = "Apunta SMS Totales"
    Me.Button11.UseVisualStyleBackColor = True
    Me.Button11.Visible = False
    '
    'Label4
    '
    Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label4.ForeColor = System.Drawing.Color.Red
    Me.Label4.Location = New System.Drawing.Point(1055, 223)
    Me.Label4.Name = "Label4"
    Me.Label4.Size = New System.Drawing.Size(67, 18)
    Me.Label4.TabIndex = 27
    Me.Label4.Text = "Total SMS"
    Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    Me.Label4.Visible = False
    '
    'Label_SMS_Disponibles
    '
    Me.Label_SMS_Disponibles.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.Label_SMS_Disponibles.ForeColor = System.Drawing.Color.Blue
    Me.Label_SMS_Disponibles.Location = New System.Drawing.Point(58, 106)
    Me.Label_SMS_Disponibles.Name = "Label_SMS_Disponibles"
    Me.Label_SMS_Disponibles.Size = New System.Drawing.Size(123, 18)
    Me.Label_SMS_Disponibles.TabIndex = 31
    Me.Label_SMS_Disponibles.Text = "SMS Disponibles 1000"
    Me.Label_SMS_Disponibles.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'Timer1
    '
    Me.Timer1.Enabled = True
    Me.Timer1.Interval = 150
    '
    'ProgressBarControl1
    '
    Me.ProgressBarControl1.Location = New System.Drawing.Point(40, 368)
    Me.ProgressBarControl1.Name = "ProgressBarControl1"
    Me.ProgressBarControl1.Size = New System.Drawing.Size(669, 18)
    Me.ProgressBarControl1.TabIndex = 32
    '
    'Label5
    '
    Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label5.ForeColor = System.Drawing.Color.Black
    Me.Label5.Location = New System.Drawing.Point(40, 389)
    Me.Label5.Name = "Label5"
    Me.Label5.Size = New System.Drawing.Size(669, 16)
    Me.Label5.TabIndex = 33
    Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'Label_Seleccionados
    '
    Me.Label_Seleccionados.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.Label_Seleccionados.ForeColor = System.Drawing.Color.Blue
    Me.Label_Seleccionados.Location = New System.Drawing.Point(58, 129)
    Me.Label_Seleccionados.Name = "Label_Seleccionados"
    Me.Label_Seleccionados.Size = New System.Drawing.Size(123, 18)
    Me.Label_Seleccionados.TabIndex = 34
    Me.Label_Seleccionados.Text = "Seleccionados 300"
    Me.Label_Seleccionados.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'Button12
    '
    Me.Button12.Location = New System.Drawing.Point(883, 380)
    Me.Button12.Name = "Button12"
    Me.Button12.Size = New System.Drawing.Size(75, 23)
    Me.Button12.TabIndex = 35
    Me.Button12.Text = "Button12"
    Me.Button12.UseVisualStyleBackColor = True
    Me.Button12.Visible = False
    '
    'Button13
    '
    Me.Button13.Location = New System.Drawing.Point(883, 265)
    Me.Button13.Name = "Button13"
    Me.Button13.Size = New System.Drawing.Size(166, 23)
    Me.Button13.TabIndex = 36
    Me.Button13.Text = "Compone Texto SMS"
    Me.Button13.UseVisualStyleBackColor = True
    Me.Button13.Visible = False
    '
    'Label_Resultado
    '
    Me.Label_Resultado.Location = New System.Drawing.Point(58, 244)
    Me.Label_Resultado.Name = "Label_Resultado"
    Me.Label_Resultado.Size = New System.Drawing.Size(254, 14)
    Me.Label_Resultado.TabIndex = 37
    Me.Label_Resultado.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'Label_SMS_tenemos
    '
    Me.Label_SMS_tenemos.BackColor = System.Drawing.Color.White
    Me.Label_SMS_tenemos.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label_SMS_tenemos.ForeColor = System.Drawing.Color.Green
    Me.Label_SMS_tenemos.Location = New System.Drawing.Point(260, 43)
    Me.Label_SMS_tenemos.Name = "Label_SMS_tenemos"
    Me.Label_SMS_tenemos.Size = New System.Drawing.Size(105, 27)
    Me.Label_SMS_tenemos.TabIndex = 39
    Me.Label_SMS_tenemos.Text = "1000"
    Me.Label_SMS_tenemos.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'Button14
    '
    Me.Button14.Location = New System.Drawing.Point(413, 4)
    Me.Button14.Name = "Button14"
    Me.Button14.Size = New System.Drawing.Size(296, 25)
    Me.Button14.TabIndex = 42
    Me.Button14.Text = "Contratar Nuevo Paquete de SMS"
    Me.Button14.UseVisualStyleBackColor = True
    '
    'Button15
    '
    Me.Button15.Location = New System.Drawing.Point(413, 35)
    Me.Button15.Name = "Button15"
    Me.Button15.Size = New System.Drawing.Size(296, 25)
    Me.Button15.TabIndex = 43
    Me.Button15.Text = "Ver Información de Paquetes contratados"
    Me.Button15.UseVisualStyleBackColor = True
    '
    'CheckBox1
    '
    Me.CheckBox1.AutoSize = True
    Me.CheckBox1.Location = New System.Drawing.Point(85, 317)
    Me.CheckBox1.Name = "CheckBox1"
    Me.CheckBox1.Size = New System.Drawing.Size(247, 17)
    Me.CheckBox1.TabIndex = 44
    Me.CheckBox1.Text = "Ver el SMS para confirmarlo antes de su envio."
    Me.CheckBox1.UseVisualStyleBackColor = True
    '
    'PictureBox4
    '
    Me.PictureBox4.Image = My.Resources.Resources.NumSMS
    Me.PictureBox4.Location = New System.Drawing.Point(234, 10)
    Me.PictureBox4.Name = "PictureBox4"
    Me.PictureBox4.Size = New System.Drawing.Size(157, 70)
    Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
    Me.PictureBox4.TabIndex = 41
    Me.PictureBox4.TabStop = False
    '
    'PictureBox2
    '
    Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
    Me.PictureBox2.Location = New System.Drawing.Point(12, 4)
    Me.PictureBox2.Name = "PictureBox2"
    Me.PictureBox2.Size = New System.Drawing.Size(200, 76)
    Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
    Me.PictureBox2.TabIndex = 38
    Me.PictureBox2.TabStop = False
    '
    'PictureBox_LedVerde
    '
    Me.PictureBox_LedVerde.Image = My.Resources.Resources.LedVerde
    Me.PictureBox_LedVerde.Location = New System.Drawing.Point(933, 339)
    Me.PictureBox_LedVerde.Name = "PictureBox_LedVerde"
    Me.PictureBox_LedVerde.Size = New System.Drawing.Size(25, 25)
    Me.PictureBox_LedVerde.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
    Me.PictureBox_LedVerde.TabIndex = 30
    Me.PictureBox_LedVerde.TabStop = False
    Me.PictureBox_LedVerde.Visible = False
    '
    'PictureBox_LedNegro
    '
    Me.PictureBox_LedNegro.Image = My.Resources.Resources.LedNegro
    Me.PictureBox_LedNegro.Location = New System.Drawing.Point(933, 308)
    Me.PictureBox_LedNegro.Name = "PictureBox_LedNegro"
    Me.PictureBox_LedNegro.Size = New System.Drawing.Size(25, 25)
    Me.PictureBox_LedNegro.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
    Me.PictureBox_LedNegro.TabIndex = 29
    Me.PictureBox_LedNegro.TabStop = False
    Me.PictureBox_LedNegro.Visible = False
    '
    'PictureBox_Led
    '
    Me.PictureBox_Led.Image = My.Resources.Resources.LedNegro
    Me.PictureBox_Led.Location = New System.Drawing.Point(350, 170)
    Me.PictureBox_Led.Name = "PictureBox_Led"
    Me.PictureBox_Led.Size = New System.Drawing.Size(25, 25)
    Me.PictureBox_Led.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
    Me.PictureBox_Led.TabIndex = 28
    Me.PictureBox_Led.TabStop = False
    '
    'PictureBox1
    '
    Me.PictureBox1.Image = My.Resources.Resources.Movil
    Me.PictureBox1.Location = New System.Drawing.Point(12, 86)
    Me.PictureBox1.Name = "PictureBox1"
    Me.PictureBox1.Size = New System.Drawing.Size(380, 192)
    Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
    Me.PictureBox1.TabIndex = 0
    Me.PictureBox1.TabStop = False
    '
    'Envio_SMS
    '
    Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.BackColor = System.Drawing.Color.AliceBlue
    Me.ClientSize = New System.Drawing.Size(727, 623)
    Me.Controls.Add(Me.CheckBox1)
    Me.Controls.Add(Me.Button15)
    Me.Controls.Add(Me.Button14)
    Me.Controls.Add(Me.Label_SMS_tenemos)
    Me.Controls.Add(Me.PictureBox4)
    Me.Controls.Add(Me.PictureBox2)
    Me.Controls.Add(Me.Label_Resultado)
    Me.Controls.Add(Me.Button13)
    Me.Controls.Add(Me.Button12)
    Me.Controls.Add(Me.Label_Seleccionados)
    Me.Controls.Add(Me.Label5)
    Me.Controls.Add(Me.ProgressBarControl1)
    Me.Controls.Add(Me.Label_SMS_Disponibles)
    Me.Controls.Add(Me.PictureBox_LedVerde)
    Me.Controls.Add(Me.PictureBox_LedNegro)
    Me.Controls.Add(Me.PictureBox_Led)
    Me.Controls.Add(Me.Label4)
    Me.Controls.Add(Me.Button11)
    Me.Controls.Add(Me.TextBox3)
    Me.Controls.Add(Me.Button10)
    Me.Controls.Add(Me.Button9)
    Me.Controls.Add(Me.TextBox2)
    Me.Controls.Add(Me.TextBox1)
    Me.Controls.Add(Me.Button8)
    Me.Controls.Add(Me.Button7)
    Me.Controls.Add(Me.Button6)
    Me.Controls.Add(Me.Button5)
    Me.Controls.Add(Me.Label3)
    Me.Controls.Add(Me.Label2)
    Me.Controls.Add(Me.ListView2)
    Me.Controls.Add(Me.Label1)
    Me.Controls.Add(Me.Button_ENVIA_SMS)
    Me.Controls.Add(Me.TextBox_AL)
    Me.Controls.Add(Me.TextBox_DE)
    Me.Controls.Add(Me.ListView1)
    Me.Controls.Add(Me.TextBox_Mensaje_SMS)
    Me.Controls.Add(Me.Button4)
    Me.Controls.Add(Me.Button3)
    Me.Controls.Add(Me.Button2)
    Me.Controls.Add(Me.Button1)
    Me.Controls.Add(Me.PictureBox1)
    Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
    Me.Name = "Envio_SMS"
    Me.Text = "Envio de SMS LorleTor"
    CType(Me.ProgressBarControl1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.PictureBox_LedVerde, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.PictureBox_LedNegro, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.PictureBox_Led, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
    Me.ResumeLayout(False)
    Me.PerformLayout()

  End Sub
  Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
  Friend WithEvents Button1 As System.Windows.Forms.Button
  Friend WithEvents Button2 As System.Windows.Forms.Button
  Friend WithEvents Button3 As System.Windows.Forms.Button
  Friend WithEvents Button4 As System.Windows.Forms.Button
  Friend WithEvents TextBox_Mensaje_SMS As System.Windows.Forms.TextBox
  Friend WithEvents ListView1 As System.Windows.Forms.ListView
  Friend WithEvents Movil As System.Windows.Forms.ColumnHeader
  Friend WithEvents Apellidos As System.Windows.Forms.ColumnHeader
  Friend WithEvents TextBox_DE As System.Windows.Forms.TextBox
  Friend WithEvents TextBox_AL As System.Windows.Forms.TextBox
  Friend WithEvents Button_ENVIA_SMS As System.Windows.Forms.Button
  Friend WithEvents Label1 As System.Windows.Forms.Label
  Friend WithEvents Modelo As System.Windows.Forms.ColumnHeader
  Friend WithEvents Ruta As System.Windows.Forms.ColumnHeader
  Friend WithEvents ListView2 As System.Windows.Forms.ListView
  Friend WithEvents Label2 As System.Windows.Forms.Label
  Friend WithEvents Label3 As System.Windows.Forms.Label
  Friend WithEvents Button5 As System.Windows.Forms.Button
  Friend WithEvents Button6 As System.Windows.Forms.Button
  Friend WithEvents Button7 As System.Windows.Forms.Button
  Friend WithEvents Button8 As System.Windows.Forms.Button
  Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
  Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
  Friend WithEvents Button9 As System.Windows.Forms.Button
  Friend WithEvents Button10 As System.Windows.Forms.Button
  Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
  Friend WithEvents Button11 As System.Windows.Forms.Button
  Friend WithEvents Label4 As System.Windows.Forms.Label
  Friend WithEvents PictureBox_Led As System.Windows.Forms.PictureBox
  Friend WithEvents PictureBox_LedNegro As System.Windows.Forms.PictureBox
  Friend WithEvents PictureBox_LedVerde As System.Windows.Forms.PictureBox
  Friend WithEvents Label_SMS_Disponibles As System.Windows.Forms.Label
  Friend WithEvents Timer1 As System.Windows.Forms.Timer
  Friend WithEvents ProgressBarControl1 As DevExpress.XtraEditors.ProgressBarControl
  Friend WithEvents Num As System.Windows.Forms.ColumnHeader
  Friend WithEvents Label5 As System.Windows.Forms.Label
  Friend WithEvents Label_Seleccionados As System.Windows.Forms.Label
  Friend WithEvents Button12 As System.Windows.Forms.Button
  Friend WithEvents Button13 As System.Windows.Forms.Button
  Friend WithEvents EnvioSMS As System.Windows.Forms.ColumnHeader
  Friend WithEvents Label_Resultado As System.Windows.Forms.Label
  Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
  Friend WithEvents Label_SMS_tenemos As System.Windows.Forms.Label
  Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
  Friend WithEvents Button14 As System.Windows.Forms.Button
  Friend WithEvents Button15 As System.Windows.Forms.Button
  Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
End Class
