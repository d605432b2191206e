Partial Class Ficha_Inmueble
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Ficha_Inmueble))
        Me.Button_BorrarInmueble.TabIndex = 15
        Me.Button_BorrarInmueble.Text = "Borrar Inmueble"
        Me.Button_GuardarInmueble.Appearance.BackColor = System.Drawing.Color.Black
        Me.Button_GuardarInmueble.Appearance.BackColor2 = System.Drawing.Color.Gainsboro
        Me.Button_GuardarInmueble.Appearance.ForeColor = System.Drawing.Color.White
        Me.Button_GuardarInmueble.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.Button_GuardarInmueble.Appearance.Options.UseBackColor = True
        Me.Button_GuardarInmueble.Appearance.Options.UseForeColor = True
        Me.Button_GuardarInmueble.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.Button_GuardarInmueble.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_GuardarInmueble.Location = New System.Drawing.Point(367, 5)
        Me.Button_GuardarInmueble.Name = "Button_GuardarInmueble"
        Me.Button_GuardarInmueble.Size = New System.Drawing.Size(108, 18)
        Me.Button_GuardarInmueble.TabIndex = 13
        Me.Button_GuardarInmueble.Text = "Guardar Inmueble"
        Me.Button_CerrarInmueble.Appearance.BackColor = System.Drawing.Color.Black
        Me.Button_CerrarInmueble.Appearance.BackColor2 = System.Drawing.Color.Gainsboro
        Me.Button_CerrarInmueble.Appearance.ForeColor = System.Drawing.Color.White
        Me.Button_CerrarInmueble.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.Button_CerrarInmueble.Appearance.Options.UseBackColor = True
        Me.Button_CerrarInmueble.Appearance.Options.UseForeColor = True
        Me.Button_CerrarInmueble.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.Button_CerrarInmueble.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_CerrarInmueble.Location = New System.Drawing.Point(255, 5)
        Me.Button_CerrarInmueble.Name = "Button_CerrarInmueble"
        Me.Button_CerrarInmueble.Size = New System.Drawing.Size(108, 18)
        Me.Button_CerrarInmueble.TabIndex = 14
        Me.Button_CerrarInmueble.Text = "Cerrar"
        Me.PictureBox_Estado.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox_Estado.Image = My.Resources.Resources.Reservado
        Me.PictureBox_Estado.Location = New System.Drawing.Point(13, 173)
        Me.PictureBox_Estado.Name = "PictureBox_Estado"
        Me.PictureBox_Estado.Size = New System.Drawing.Size(186, 53)
        Me.PictureBox_Estado.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox_Estado.TabIndex = 53
        Me.PictureBox_Estado.TabStop = False
        Me.PictureBox_Estado.Visible = False
        Me.ComboBox_situacion_Inmueble.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox_situacion_Inmueble.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ComboBox_situacion_Inmueble.FormattingEnabled = True
        Me.ComboBox_situacion_Inmueble.Location = New System.Drawing.Point(520, 60)
        Me.ComboBox_situacion_Inmueble.Name = "ComboBox_situacion_Inmueble"
        Me.ComboBox_situacion_Inmueble.Size = New System.Drawing.Size(184, 21)
        Me.ComboBox_situacion_Inmueble.TabIndex = 52
        Me.Date_FechaAlta.EditValue = Nothing
        Me.Date_FechaAlta.Location = New System.Drawing.Point(605, 37)
        Me.Date_FechaAlta.Name = "Date_FechaAlta"
        Me.Date_FechaAlta.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Date_FechaAlta.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Date_FechaAlta.Properties.Appearance.Options.UseFont = True
        Me.Date_FechaAlta.Properties.Appearance.Options.UseForeColor = True
        Me.Date_FechaAlta.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.Date_FechaAlta.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.Date_FechaAlta.Size = New System.Drawing.Size(98, 20)
        Me.Date_FechaAlta.TabIndex = 48
        Me.TextBox_TituloExplicacionPublicidad.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_TituloExplicacionPublicidad.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox_TituloExplicacionPublicidad.Location = New System.Drawing.Point(279, 131)
        Me.TextBox_TituloExplicacionPublicidad.Name = "TextBox_TituloExplicacionPublicidad"
        Me.TextBox_TituloExplicacionPublicidad.Size = New System.Drawing.Size(478, 20)
        Me.TextBox_TituloExplicacionPublicidad.TabIndex = 42
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.Location = New System.Drawing.Point(15, 134)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(258, 13)
        Me.Label11.TabIndex = 41
        Me.Label11.Text = "Título Explicación General para Publicidad :"
        Me.TextBox_ExplicacionPublicidad.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_ExplicacionPublicidad.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox_ExplicacionPublicidad.Location = New System.Drawing.Point(279, 155)
        Me.TextBox_ExplicacionPublicidad.Multiline = True
        Me.TextBox_ExplicacionPublicidad.Name = "TextBox_ExplicacionPublicidad"
        Me.TextBox_ExplicacionPublicidad.Size = New System.Drawing.Size(480, 69)
        Me.TextBox_ExplicacionPublicidad.TabIndex = 40
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Location = New System.Drawing.Point(53, 157)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(220, 13)
        Me.Label10.TabIndex = 39
        Me.Label10.Text = "Explicación General para Publicidad :"
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.Location = New System.Drawing.Point(528, 110)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(123, 13)
        Me.Label9.TabIndex = 37
        Me.Label9.Text = "Importe Comunidad :"
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(287, 110)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(103, 13)
        Me.Label8.TabIndex = 35
        Me.Label8.Text = "Importe Alquiler :"
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(66, 109)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(94, 13)
        Me.Label6.TabIndex = 33
        Me.Label6.Text = "Importe Venta :"
        Me.Button_Documentos.Appearance.BackColor = System.Drawing.Color.White
        Me.Button_Documentos.Appearance.BackColor2 = System.Drawing.Color.PowderBlue
        Me.Button_Documentos.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Button_Documentos.Appearance.ForeColor = System.Drawing.Color.Black
        Me.Button_Documentos.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.Button_Documentos.Appearance.Options.UseBackColor = True
        Me.Button_Documentos.Appearance.Options.UseFont = True
        Me.Button_Documentos.Appearance.Options.UseForeColor = True
        Me.Button_Documentos.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.Button_Documentos.Image = CType(resources.GetObject("Button_Documentos.Image"), System.Drawing.Image)
        Me.Button_Documentos.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button_Documentos.Location = New System.Drawing.Point(18, 504)
        Me.Button_Documentos.Name = "Button_Documentos"
        Me.Button_Documentos.Size = New System.Drawing.Size(158, 38)
        Me.Button_Documentos.TabIndex = 32
        Me.Button_Documentos.Text = "Documentos"
        Me.Button_Propietarios.Appearance.BackColor = System.Drawing.Color.White
        Me.Button_Propietarios.Appearance.BackColor2 = System.Drawing.Color.PowderBlue
        Me.Button_Propietarios.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Button_Propietarios.Appearance.ForeColor = System.Drawing.Color.Black
        Me.Button_Propietarios.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.Button_Propietarios.Appearance.Options.UseBackColor = True
        Me.Button_Propietarios.Appearance.Options.UseFont = True
        Me.Button_Propietarios.Appearance.Options.UseForeColor = True
        Me.Button_Propietarios.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.Button_Propietarios.Image = CType(resources.GetObject("Button_Propietarios.Image"), System.Drawing.Image)
        Me.Button_Propietarios.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button_Propietarios.Location = New System.Drawing.Point(18, 465)
        Me.Button_Propietarios.Name = "Button_Propietarios"
        Me.Button_Propietarios.Size = New System.Drawing.Size(158, 38)
        Me.Button_Propietarios.TabIndex = 31
        Me.Button_Propietarios.Text = "Propietarios"
        Me.Button_Venta.Appearance.BackColor = System.Drawing.Color.White
        Me.Button_Venta.Appearance.BackColor2 = System.Drawing.Color.PowderBlue
        Me.Button_Venta.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Button_Venta.Appearance.ForeColor = System.Drawing.Color.Black
        Me.Button_Venta.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.Button_Venta.Appearance.Options.UseBackColor = True
        Me.Button_Venta.Appearance.Options.UseFont = True
        Me.Button_Venta.Appearance.Options.UseForeColor = True
        Me.Button_Venta.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.Button_Venta.Image = CType(resources.GetObject("Button_Venta.Image"), System.Drawing.Image)
        Me.Button_Venta.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button_Venta.Location = New System.Drawing.Point(18, 426)
        Me.Button_Venta.Name = "Button_Venta"
        Me.Button_Venta.Size = New System.Drawing.Size(158, 38)
        Me.Button_Venta.TabIndex = 30
        Me.Button_Venta.Text = "Venta"
        Me.Button_Alquiler.Appearance.BackColor = System.Drawing.Color.White
        Me.Button_Alquiler.Appearance.BackColor2 = System.Drawing.Color.PowderBlue
        Me.Button_Alquiler.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Button_Alquiler.Appearance.ForeColor = System.Drawing.Color.Black
        Me.Button_Alquiler.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.Button_Alquiler.Appearance.Options.UseBackColor = True
        Me.Button_Alquiler.Appearance.Options.UseFont = True
        Me.Button_Alquiler.Appearance.Options.UseForeColor = True
        Me.Button_Alquiler.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.Button_Alquiler.Image = CType(resources.GetObject("Button_Alquiler.Image"), System.Drawing.Image)
        Me.Button_Alquiler.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button_Alquiler.Location = New System.Drawing.Point(18, 387)
        Me.Button_Alquiler.Name = "Button_Alquiler"
        Me.Button_Alquiler.Size = New System.Drawing.Size(158, 38)
        Me.Button_Alquiler.TabIndex = 29
        Me.Button_Alquiler.Text = "Alquiler"
        Me.Button_Instalaciones.Appearance.BackColor = System.Drawing.Color.White
        Me.Button_Instalaciones.Appearance.BackColor2 = System.Drawing.Color.PowderBlue
        Me.Button_Instalaciones.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Button_Instalaciones.Appearance.ForeColor = System.Drawing.Color.Black
        Me.Button_Instalaciones.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.Button_Instalaciones.Appearance.Options.UseBackColor = True
        Me.Button_Instalaciones.Appearance.Options.UseFont = True
        Me.Button_Instalaciones.Appearance.Options.UseForeColor = True
        Me.Button_Instalaciones.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.Button_Instalaciones.Image = CType(resources.GetObject("Button_Instalaciones.Image"), System.Drawing.Image)
        Me.Button_Instalaciones.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button_Instalaciones.Location = New System.Drawing.Point(18, 348)
        Me.Button_Instalaciones.Name = "Button_Instalaciones"
        Me.Button_Instalaciones.Size = New System.Drawing.Size(158, 38)
        Me.Button_Instalaciones.TabIndex = 28
        Me.Button_Instalaciones.Text = "Instalaciones"
        Me.Button_Situacion.Appearance.BackColor = System.Drawing.Color.White
        Me.Button_Situacion.Appearance.BackColor2 = System.Drawing.Color.PowderBlue
        Me.Button_Situacion.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Button_Situacion.Appearance.ForeColor = System.Drawing.Color.Black
        Me.Button_Situacion.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.Button_Situacion.Appearance.Options.UseBackColor = True
        Me.Button_Situacion.Appearance.Options.UseFont = True
        Me.Button_Situacion.Appearance.Options.UseForeColor = True
        Me.Button_Situacion.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.Button_Situacion.Image = CType(resources.GetObject("Button_Situacion.Image"), System.Drawing.Image)
        Me.Button_Situacion.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button_Situacion.Location = New System.Drawing.Point(18, 309)
        Me.Button_Situacion.Name = "Button_Situacion"
        Me.Button_Situacion.Size = New System.Drawing.Size(158, 38)
        Me.Button_Situacion.TabIndex = 27
        Me.Button_Situacion.Text = "Situación"
        Me.Button_Caracteresticas.Appearance.BackColor = System.Drawing.Color.White
        Me.Button_Caracteresticas.Appearance.BackColor2 = System.Drawing.Color.PowderBlue
        Me.Button_Caracteresticas.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Button_Caracteresticas.Appearance.ForeColor = System.Drawing.Color.Black
        Me.Button_Caracteresticas.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.Button_Caracteresticas.Appearance.Options.UseBackColor = True
        Me.Button_Caracteresticas.Appearance.Options.UseFont = True
        Me.Button_Caracteresticas.Appearance.Options.UseForeColor = True
        Me.Button_Caracteresticas.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.Button_Caracteresticas.Image = CType(resources.GetObject("Button_Caracteresticas.Image"), System.Drawing.Image)
        Me.Button_Caracteresticas.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button_Caracteresticas.Location = New System.Drawing.Point(18, 270)
        Me.Button_Caracteresticas.Name = "Button_Caracteresticas"
        Me.Button_Caracteresticas.Size = New System.Drawing.Size(158, 38)
        Me.Button_Caracteresticas.TabIndex = 26
        Me.Button_Caracteresticas.Text = "Características"
        Me.Button_Fotos.Appearance.BackColor = System.Drawing.Color.DarkSlateGray
        Me.Button_Fotos.Appearance.BackColor2 = System.Drawing.Color.PowderBlue
        Me.Button_Fotos.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Button_Fotos.Appearance.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Button_Fotos.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.Button_Fotos.Appearance.Options.UseBackColor = True
        Me.Button_Fotos.Appearance.Options.UseFont = True
        Me.Button_Fotos.Appearance.Options.UseForeColor = True
        Me.Button_Fotos.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.Button_Fotos.Image = CType(resources.GetObject("Button_Fotos.Image"), System.Drawing.Image)
        Me.Button_Fotos.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button_Fotos.Location = New System.Drawing.Point(18, 231)
        Me.Button_Fotos.Name = "Button_Fotos"
        Me.Button_Fotos.Size = New System.Drawing.Size(158, 38)
        Me.Button_Fotos.TabIndex = 25
        Me.Button_Fotos.Text = "Fotos"
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(370, 63)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(144, 13)
        Me.Label5.TabIndex = 21
        Me.Label5.Text = "Situación del Inmueble :"
        Me.Combo_TipoInmueble.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Combo_TipoInmueble.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Combo_TipoInmueble.FormattingEnabled = True
        Me.Combo_TipoInmueble.Location = New System.Drawing.Point(171, 60)
        Me.Combo_TipoInmueble.Name = "Combo_TipoInmueble"
        Me.Combo_TipoInmueble.Size = New System.Drawing.Size(193, 21)
        Me.Combo_TipoInmueble.TabIndex = 20
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.White
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(14, 4)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(190, 24)
        Me.Label2.TabIndex = 19
        Me.Label2.Text = "Datos del Inmueble"
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(494, 40)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(94, 13)
        Me.Label7.TabIndex = 17
        Me.Label7.Text = "Fecha de Alta :"
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(47, 63)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(113, 13)
        Me.Label3.TabIndex = 12
        Me.Label3.Text = "Tipo de Inmueble :"
        Me.L_ReferenciaInmobiliaria.AutoSize = True
        Me.L_ReferenciaInmobiliaria.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_ReferenciaInmobiliaria.ForeColor = System.Drawing.Color.Black
        Me.L_ReferenciaInmobiliaria.Location = New System.Drawing.Point(15, 40)
        Me.L_ReferenciaInmobiliaria.Name = "L_ReferenciaInmobiliaria"
        Me.L_ReferenciaInmobiliaria.Size = New System.Drawing.Size(145, 13)
        Me.L_ReferenciaInmobiliaria.TabIndex = 11
        Me.L_ReferenciaInmobiliaria.Text = "Referencia Inmobiliaria :"
        Me.Panel_AVISO.BackColor = System.Drawing.Color.PowderBlue
        Me.Panel_AVISO.Controls.Add(Me.ComboBox_Visita_Hora)
        Me.Panel_AVISO.Controls.Add(Me.SimpleButton15)
        Me.Panel_AVISO.Controls.Add(Me.TextBox_Visita_Texto)
        Me.Panel_AVISO.Controls.Add(Me.Label62)
        Me.Panel_AVISO.Controls.Add(Me.Label61)
        Me.Panel_AVISO.Controls.Add(Me.Date_Visita_Fecha)
        Me.Panel_AVISO.Controls.Add(Me.Label60)
        Me.Panel_AVISO.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Panel_AVISO.Location = New System.Drawing.Point(267, 3)
        Me.Panel_AVISO.Name = "Panel_AVISO"
        Me.Panel_AVISO.Size = New System.Drawing.Size(566, 76)
        Me.Panel_AVISO.TabIndex = 210
        Me.Panel_AVISO.TabStop = False
        Me.Panel_AVISO.Text = "AVISO"
        Me.Panel_AVISO.Visible = False
        Me.ComboBox_Visita_Hora.Location = New System.Drawing.Point(333, 20)
        Me.ComboBox_Visita_Hora.Name = "ComboBox_Visita_Hora"
        Me.ComboBox_Visita_Hora.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.ComboBox_Visita_Hora.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ComboBox_Visita_Hora.Properties.Appearance.Options.UseFont = True
        Me.ComboBox_Visita_Hora.Properties.Appearance.Options.UseForeColor = True
        Me.ComboBox_Visita_Hora.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ComboBox_Visita_Hora.Size = New System.Drawing.Size(63, 20)
        Me.ComboBox_Visita_Hora.TabIndex = 261
        Me.SimpleButton15.Appearance.BackColor = System.Drawing.Color.Black
        Me.SimpleButton15.Appearance.BackColor2 = System.Drawing.Color.Gainsboro
        Me.SimpleButton15.Appearance.ForeColor = System.Drawing.Color.White
        Me.SimpleButton15.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.SimpleButton15.Appearance.Options.UseBackColor = True
        Me.SimpleButton15.Appearance.Options.UseForeColor = True
        Me.SimpleButton15.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.SimpleButton15.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SimpleButton15.Location = New System.Drawing.Point(439, 22)
        Me.SimpleButton15.Name = "SimpleButton15"
        Me.SimpleButton15.Size = New System.Drawing.Size(108, 18)
        Me.SimpleButton15.TabIndex = 212
        Me.SimpleButton15.Text = "Cerrar panel"
        Me.TextBox_Visita_Texto.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Visita_Texto.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox_Visita_Texto.Location = New System.Drawing.Point(119, 46)
        Me.TextBox_Visita_Texto.MaxLength = 50
        Me.TextBox_Visita_Texto.Name = "TextBox_Visita_Texto"
        Me.TextBox_Visita_Texto.Size = New System.Drawing.Size(428, 20)
        Me.TextBox_Visita_Texto.TabIndex = 211
        Me.Label62.AutoSize = True
        Me.Label62.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label62.ForeColor = System.Drawing.Color.Black
        Me.Label62.Location = New System.Drawing.Point(14, 49)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(103, 13)
        Me.Label62.TabIndex = 210
        Me.Label62.Text = "Texto del Aviso :"
        Me.Label61.AutoSize = True
        Me.Label61.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label61.ForeColor = System.Drawing.Color.Black
        Me.Label61.Location = New System.Drawing.Point(232, 23)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(98, 13)
        Me.Label61.TabIndex = 208
        Me.Label61.Text = "Hora del Aviso :"
        Me.Date_Visita_Fecha.EditValue = Nothing
        Me.Date_Visita_Fecha.Location = New System.Drawing.Point(119, 20)
        Me.Date_Visita_Fecha.Name = "Date_Visita_Fecha"
        Me.Date_Visita_Fecha.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Date_Visita_Fecha.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Date_Visita_Fecha.Properties.Appearance.Options.UseFont = True
        Me.Date_Visita_Fecha.Properties.Appearance.Options.UseForeColor = True
        Me.Date_Visita_Fecha.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.Date_Visita_Fecha.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.Date_Visita_Fecha.Size = New System.Drawing.Size(98, 20)
        Me.Date_Visita_Fecha.TabIndex = 49
        Me.Label60.AutoSize = True
        Me.Label60.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label60.ForeColor = System.Drawing.Color.Black
        Me.Label60.Location = New System.Drawing.Point(11, 23)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(106, 13)
        Me.Label60.TabIndex = 18
        Me.Label60.Text = "Fecha del Aviso :"
        Me.Picture_brilaLia.Image = CType(resources.GetObject("Picture_brilaLia.Image"), System.Drawing.Image)
        Me.Picture_brilaLia.Location = New System.Drawing.Point(673, 12)
        Me.Picture_brilaLia.Name = "Picture_brilaLia"
        Me.Picture_brilaLia.Size = New System.Drawing.Size(120, 56)
        Me.Picture_brilaLia.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Picture_brilaLia.TabIndex = 1
        Me.Picture_brilaLia.TabStop = False
        Me.Picture_LogoCliente.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Picture_LogoCliente.Image = CType(resources.GetObject("Picture_LogoCliente.Image"), System.Drawing.Image)
        Me.Picture_LogoCliente.Location = New System.Drawing.Point(12, 12)
        Me.Picture_LogoCliente.Name = "Picture_LogoCliente"
        Me.Picture_LogoCliente.Size = New System.Drawing.Size(120, 61)
        Me.Picture_LogoCliente.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Picture_LogoCliente.TabIndex = 0
        Me.Picture_LogoCliente.TabStop = False
        Me.Timer_EsperandoDocumentoScaneado.Interval = 200
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ClientSize = New System.Drawing.Size(802, 717)
        Me.Controls.Add(Me.Panel_AVISO)
        Me.Controls.Add(Me.Panel_Documentos)
        Me.Controls.Add(Me.Panel_Visitas)
        Me.Controls.Add(Me.Panel_Caracteristicas)
        Me.Controls.Add(Me.Panel_Videos)
        Me.Controls.Add(Me.Panel_Fotos)
        Me.Controls.Add(Me.Panel_Instalaciones)
        Me.Controls.Add(Me.Panel_Situacion)
        Me.Controls.Add(Me.Panel_Propietarios)
        Me.Controls.Add(Me.Panel_Ventas)
        Me.Controls.Add(Me.Panel_Alquiler)
        Me.Controls.Add(Me.PictureBox15)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Picture_brilaLia)
        Me.Controls.Add(Me.Picture_LogoCliente)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Ficha_Inmueble"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Ficha_Inmueble"
        CType(Me.PictureBox20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Picture_AVISO, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_Ventas.ResumeLayout(False)
        Me.Panel_Ventas.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        CType(Me.PictureBox18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Date_Venta_EfectosAL.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Date_Venta_EfectosAL.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Date_Venta_EfectosDEL.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Date_Venta_EfectosDEL.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Date_Venta_AlContratoAL.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Date_Venta_AlContratoAL.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Date_Venta_AlContratoDEL.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Date_Venta_AlContratoDEL.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage5.PerformLayout()
        Me.TabPage7.ResumeLayout(False)
        Me.TabPage7.PerformLayout()
        CType(Me.ComboBox_PropietariosVent.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ComboBox_Compradores.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Date_Venta_FechaVenta.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Date_Venta_FechaVenta.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_Alquiler.ResumeLayout(False)
        Me.TabAlquiler.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        CType(Me.PictureBox19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Date_Alquiler_FechaAL.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Date_Alquiler_FechaAL.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Date_Alquiler_FechaDEL.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Date_Alquiler_FechaDEL.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Date_Alquiler_FechaContrato.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Date_Alquiler_FechaContrato.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage6.ResumeLayout(False)
        Me.TabPage6.PerformLayout()
        Me.TabPage8.ResumeLayout(False)
        Me.TabPage8.PerformLayout()
        CType(Me.ComboBox_PropietariosAlq.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ComboBox_Inquilinos.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_Videos.ResumeLayout(False)
        Me.Panel_Videos.PerformLayout()
        CType(Me.ProgressBarControl2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_Documentos.ResumeLayout(False)
        Me.Panel_Documentos.PerformLayout()
        CType(Me.ProgressBarControl1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_Caracteristicas.ResumeLayout(False)
        Me.Panel_Caracteristicas.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel_Instalaciones.ResumeLayout(False)
        Me.Panel_Instalaciones.PerformLayout()
        Me.Panel_Fotos.ResumeLayout(False)
        Me.Panel_Fotos.PerformLayout()
        CType(Me.PictureBox16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProgressBar_SubeFoto.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_Visitas.ResumeLayout(False)
        CType(Me.GridControl_Lista_Visitas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_Situacion.ResumeLayout(False)
        Me.Panel_Situacion.PerformLayout()
        Me.Panel_Propietarios.ResumeLayout(False)
        CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.CheckEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_Estado, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Date_FechaAlta.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Date_FechaAlta.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_AVISO.ResumeLayout(False)
        Me.Panel_AVISO.PerformLayout()
        CType(Me.ComboBox_Visita_Hora.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Date_Visita_Fecha.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Date_Visita_Fecha.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Picture_brilaLia, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Picture_LogoCliente, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
