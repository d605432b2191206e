Partial Class Ficha_Inmueble
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Me.Date_Alquiler_FechaAL.Name = "Date_Alquiler_FechaAL"
        Me.Date_Alquiler_FechaAL.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Date_Alquiler_FechaAL.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Date_Alquiler_FechaAL.Properties.Appearance.Options.UseFont = True
        Me.Date_Alquiler_FechaAL.Properties.Appearance.Options.UseForeColor = True
        Me.Date_Alquiler_FechaAL.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.Date_Alquiler_FechaAL.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.Date_Alquiler_FechaAL.Size = New System.Drawing.Size(98, 20)
        Me.Date_Alquiler_FechaAL.TabIndex = 70
        Me.Date_Alquiler_FechaDEL.EditValue = Nothing
        Me.Date_Alquiler_FechaDEL.Location = New System.Drawing.Point(172, 54)
        Me.Date_Alquiler_FechaDEL.Name = "Date_Alquiler_FechaDEL"
        Me.Date_Alquiler_FechaDEL.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Date_Alquiler_FechaDEL.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Date_Alquiler_FechaDEL.Properties.Appearance.Options.UseFont = True
        Me.Date_Alquiler_FechaDEL.Properties.Appearance.Options.UseForeColor = True
        Me.Date_Alquiler_FechaDEL.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.Date_Alquiler_FechaDEL.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.Date_Alquiler_FechaDEL.Size = New System.Drawing.Size(98, 20)
        Me.Date_Alquiler_FechaDEL.TabIndex = 69
        Me.Date_Alquiler_FechaContrato.EditValue = Nothing
        Me.Date_Alquiler_FechaContrato.Location = New System.Drawing.Point(172, 20)
        Me.Date_Alquiler_FechaContrato.Name = "Date_Alquiler_FechaContrato"
        Me.Date_Alquiler_FechaContrato.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Date_Alquiler_FechaContrato.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Date_Alquiler_FechaContrato.Properties.Appearance.Options.UseFont = True
        Me.Date_Alquiler_FechaContrato.Properties.Appearance.Options.UseForeColor = True
        Me.Date_Alquiler_FechaContrato.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.Date_Alquiler_FechaContrato.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.Date_Alquiler_FechaContrato.Size = New System.Drawing.Size(98, 20)
        Me.Date_Alquiler_FechaContrato.TabIndex = 68
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.ForeColor = System.Drawing.Color.Black
        Me.Label35.Location = New System.Drawing.Point(17, 58)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(286, 13)
        Me.Label35.TabIndex = 67
        Me.Label35.Text = "Duración del Contrato del                              al "
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.ForeColor = System.Drawing.Color.Black
        Me.Label34.Location = New System.Drawing.Point(19, 181)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(94, 13)
        Me.Label34.TabIndex = 66
        Me.Label34.Text = "Intercomunidad"
        Me.TextBox_Alquiler_InterComunidad.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Alquiler_InterComunidad.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox_Alquiler_InterComunidad.Location = New System.Drawing.Point(127, 178)
        Me.TextBox_Alquiler_InterComunidad.Name = "TextBox_Alquiler_InterComunidad"
        Me.TextBox_Alquiler_InterComunidad.Size = New System.Drawing.Size(107, 20)
        Me.TextBox_Alquiler_InterComunidad.TabIndex = 65
        Me.TextBox_Alquiler_InterComunidad.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ComboBox_Alquiler_FormaCobro.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ComboBox_Alquiler_FormaCobro.FormattingEnabled = True
        Me.ComboBox_Alquiler_FormaCobro.Location = New System.Drawing.Point(183, 256)
        Me.ComboBox_Alquiler_FormaCobro.Name = "ComboBox_Alquiler_FormaCobro"
        Me.ComboBox_Alquiler_FormaCobro.Size = New System.Drawing.Size(193, 21)
        Me.ComboBox_Alquiler_FormaCobro.TabIndex = 64
        Me.ComboBox_Alquiler_FormaPago.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ComboBox_Alquiler_FormaPago.FormattingEnabled = True
        Me.ComboBox_Alquiler_FormaPago.Location = New System.Drawing.Point(183, 230)
        Me.ComboBox_Alquiler_FormaPago.Name = "ComboBox_Alquiler_FormaPago"
        Me.ComboBox_Alquiler_FormaPago.Size = New System.Drawing.Size(193, 21)
        Me.ComboBox_Alquiler_FormaPago.TabIndex = 63
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.ForeColor = System.Drawing.Color.Black
        Me.Label33.Location = New System.Drawing.Point(78, 260)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(96, 13)
        Me.Label33.TabIndex = 62
        Me.Label33.Text = "Forma de Cobro"
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.ForeColor = System.Drawing.Color.Black
        Me.Label32.Location = New System.Drawing.Point(83, 233)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(91, 13)
        Me.Label32.TabIndex = 61
        Me.Label32.Text = "Forma de pago"
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.ForeColor = System.Drawing.Color.Black
        Me.Label31.Location = New System.Drawing.Point(58, 23)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(112, 13)
        Me.Label31.TabIndex = 60
        Me.Label31.Text = "Fecha de Contrato"
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.ForeColor = System.Drawing.Color.Black
        Me.Label30.Location = New System.Drawing.Point(282, 188)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(126, 13)
        Me.Label30.TabIndex = 58
        Me.Label30.Text = "Importe Total Recibo"
        Me.PictureBox10.BackColor = System.Drawing.Color.Black
        Me.PictureBox10.Location = New System.Drawing.Point(246, 122)
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.Size = New System.Drawing.Size(3, 78)
        Me.PictureBox10.TabIndex = 57
        Me.PictureBox10.TabStop = False
        Me.TextBox_Alquiler_Comunidad.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Alquiler_Comunidad.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox_Alquiler_Comunidad.Location = New System.Drawing.Point(127, 151)
        Me.TextBox_Alquiler_Comunidad.Name = "TextBox_Alquiler_Comunidad"
        Me.TextBox_Alquiler_Comunidad.Size = New System.Drawing.Size(107, 20)
        Me.TextBox_Alquiler_Comunidad.TabIndex = 55
        Me.TextBox_Alquiler_Comunidad.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.ForeColor = System.Drawing.Color.Black
        Me.Label28.Location = New System.Drawing.Point(19, 154)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(69, 13)
        Me.Label28.TabIndex = 53
        Me.Label28.Text = "Comunidad"
        Me.TextBox_Alquiler_ImporteNeto.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Alquiler_ImporteNeto.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox_Alquiler_ImporteNeto.Location = New System.Drawing.Point(127, 124)
        Me.TextBox_Alquiler_ImporteNeto.Name = "TextBox_Alquiler_ImporteNeto"
        Me.TextBox_Alquiler_ImporteNeto.Size = New System.Drawing.Size(107, 20)
        Me.TextBox_Alquiler_ImporteNeto.TabIndex = 52
        Me.TextBox_Alquiler_ImporteNeto.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.Black
        Me.Label27.Location = New System.Drawing.Point(19, 127)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(80, 13)
        Me.Label27.TabIndex = 51
        Me.Label27.Text = "Importe Neto"
        Me.TabPage4.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.TabPage4.Controls.Add(Me.Button_NuevoInquilino)
        Me.TabPage4.Controls.Add(Me.SimpleButton3)
        Me.TabPage4.Controls.Add(Me.Button_establecer_Arrendatarios)
        Me.TabPage4.Controls.Add(Me.ListView_Lista_Arrendatarios)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(546, 296)
        Me.TabPage4.TabIndex = 1
        Me.TabPage4.Text = "Inquilinos"
        Me.Button_NuevoInquilino.Appearance.BackColor = System.Drawing.Color.Black
        Me.Button_NuevoInquilino.Appearance.BackColor2 = System.Drawing.Color.Gainsboro
        Me.Button_NuevoInquilino.Appearance.ForeColor = System.Drawing.Color.White
        Me.Button_NuevoInquilino.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.Button_NuevoInquilino.Appearance.Options.UseBackColor = True
        Me.Button_NuevoInquilino.Appearance.Options.UseForeColor = True
        Me.Button_NuevoInquilino.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.Button_NuevoInquilino.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_NuevoInquilino.Location = New System.Drawing.Point(189, 11)
        Me.Button_NuevoInquilino.Name = "Button_NuevoInquilino"
        Me.Button_NuevoInquilino.Size = New System.Drawing.Size(168, 18)
        Me.Button_NuevoInquilino.TabIndex = 119
        Me.Button_NuevoInquilino.Text = "Nuevo Inquilino"
        Me.SimpleButton3.Appearance.BackColor = System.Drawing.Color.Black
        Me.SimpleButton3.Appearance.BackColor2 = System.Drawing.Color.Gainsboro
        Me.SimpleButton3.Appearance.ForeColor = System.Drawing.Color.White
        Me.SimpleButton3.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.SimpleButton3.Appearance.Options.UseBackColor = True
        Me.SimpleButton3.Appearance.Options.UseForeColor = True
        Me.SimpleButton3.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.SimpleButton3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SimpleButton3.Location = New System.Drawing.Point(6, 11)
        Me.SimpleButton3.Name = "SimpleButton3"
        Me.SimpleButton3.Size = New System.Drawing.Size(168, 18)
        Me.SimpleButton3.TabIndex = 118
        Me.SimpleButton3.Text = "Eliminar inquilino"
        Me.Button_establecer_Arrendatarios.Appearance.BackColor = System.Drawing.Color.Black
        Me.Button_establecer_Arrendatarios.Appearance.BackColor2 = System.Drawing.Color.Gainsboro
        Me.Button_establecer_Arrendatarios.Appearance.ForeColor = System.Drawing.Color.White
        Me.Button_establecer_Arrendatarios.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.Button_establecer_Arrendatarios.Appearance.Options.UseBackColor = True
        Me.Button_establecer_Arrendatarios.Appearance.Options.UseForeColor = True
        Me.Button_establecer_Arrendatarios.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.Button_establecer_Arrendatarios.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_establecer_Arrendatarios.Location = New System.Drawing.Point(372, 11)
        Me.Button_establecer_Arrendatarios.Name = "Button_establecer_Arrendatarios"
        Me.Button_establecer_Arrendatarios.Size = New System.Drawing.Size(168, 18)
        Me.Button_establecer_Arrendatarios.TabIndex = 117
        Me.Button_establecer_Arrendatarios.Text = "Establecer inquilinos"
        Me.ListView_Lista_Arrendatarios.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2})
        Me.ListView_Lista_Arrendatarios.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListView_Lista_Arrendatarios.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ListView_Lista_Arrendatarios.FullRowSelect = True
        Me.ListView_Lista_Arrendatarios.GridLines = True
        Me.ListView_Lista_Arrendatarios.HideSelection = False
        Me.ListView_Lista_Arrendatarios.Location = New System.Drawing.Point(6, 43)
        Me.ListView_Lista_Arrendatarios.MultiSelect = False
        Me.ListView_Lista_Arrendatarios.Name = "ListView_Lista_Arrendatarios"
        Me.ListView_Lista_Arrendatarios.Size = New System.Drawing.Size(534, 252)
        Me.ListView_Lista_Arrendatarios.TabIndex = 116
        Me.ListView_Lista_Arrendatarios.UseCompatibleStateImageBehavior = False
        Me.ListView_Lista_Arrendatarios.View = System.Windows.Forms.View.Details
        Me.ColumnHeader1.Text = "Nombre y Apellidos"
        Me.ColumnHeader1.Width = 500
        Me.ColumnHeader2.Width = 0
        Me.TabPage6.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.TabPage6.Controls.Add(Me.Label56)
        Me.TabPage6.Controls.Add(Me.TextBox_PorcentComisionAlquiler)
        Me.TabPage6.Controls.Add(Me.Label57)
        Me.TabPage6.Controls.Add(Me.TextBox_ComisionAlquiler)
        Me.TabPage6.Controls.Add(Me.Label58)
        Me.TabPage6.Location = New System.Drawing.Point(4, 22)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage6.Size = New System.Drawing.Size(546, 296)
        Me.TabPage6.TabIndex = 2
        Me.TabPage6.Text = "Comision"
        Me.Label56.AutoSize = True
        Me.Label56.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.ForeColor = System.Drawing.Color.Black
        Me.Label56.Location = New System.Drawing.Point(204, 23)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(16, 13)
        Me.Label56.TabIndex = 66
        Me.Label56.Text = "%"
        Me.TextBox_PorcentComisionAlquiler.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_PorcentComisionAlquiler.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox_PorcentComisionAlquiler.Location = New System.Drawing.Point(147, 20)
        Me.TextBox_PorcentComisionAlquiler.Name = "TextBox_PorcentComisionAlquiler"
        Me.TextBox_PorcentComisionAlquiler.Size = New System.Drawing.Size(51, 20)
        Me.TextBox_PorcentComisionAlquiler.TabIndex = 65
        Me.TextBox_PorcentComisionAlquiler.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Label57.AutoSize = True
        Me.Label57.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label57.ForeColor = System.Drawing.Color.Black
        Me.Label57.Location = New System.Drawing.Point(19, 23)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(124, 13)
        Me.Label57.TabIndex = 64
        Me.Label57.Text = "% Comisión Alquiler :"
        Me.TextBox_ComisionAlquiler.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_ComisionAlquiler.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox_ComisionAlquiler.Location = New System.Drawing.Point(400, 20)
        Me.TextBox_ComisionAlquiler.Name = "TextBox_ComisionAlquiler"
        Me.TextBox_ComisionAlquiler.Size = New System.Drawing.Size(107, 20)
        Me.TextBox_ComisionAlquiler.TabIndex = 63
        Me.TextBox_ComisionAlquiler.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Label58.AutoSize = True
        Me.Label58.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.ForeColor = System.Drawing.Color.Black
        Me.Label58.Location = New System.Drawing.Point(286, 23)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(111, 13)
        Me.Label58.TabIndex = 62
        Me.Label58.Text = "Comisión Alquiler :"
        Me.TabPage8.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.TabPage8.Controls.Add(Me.ComboBox_PropietariosAlq)
        Me.TabPage8.Controls.Add(Me.Label59)
        Me.TabPage8.Controls.Add(Me.SimpleButton14)
        Me.TabPage8.Controls.Add(Me.ListView_ModelosDocumentosInmobiliariaAlq)
        Me.TabPage8.Controls.Add(Me.ComboBox_Inquilinos)
        Me.TabPage8.Controls.Add(Me.Label36)
        Me.TabPage8.Location = New System.Drawing.Point(4, 22)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage8.Size = New System.Drawing.Size(546, 296)
        Me.TabPage8.TabIndex = 3
        Me.TabPage8.Text = "Plantillas"
        Me.ComboBox_PropietariosAlq.Location = New System.Drawing.Point(105, 45)
        Me.ComboBox_PropietariosAlq.Name = "ComboBox_PropietariosAlq"
        Me.ComboBox_PropietariosAlq.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.ComboBox_PropietariosAlq.Properties.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.ComboBox_PropietariosAlq.Properties.Appearance.Options.UseFont = True
        Me.ComboBox_PropietariosAlq.Properties.Appearance.Options.UseForeColor = True
        Me.ComboBox_PropietariosAlq.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ComboBox_PropietariosAlq.Size = New System.Drawing.Size(416, 20)
        Me.ComboBox_PropietariosAlq.TabIndex = 158
        Me.Label59.AutoSize = True
        Me.Label59.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label59.ForeColor = System.Drawing.Color.Black
        Me.Label59.Location = New System.Drawing.Point(19, 48)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(76, 13)
        Me.Label59.TabIndex = 157
        Me.Label59.Text = "Propietario :"
        Me.SimpleButton14.Appearance.BackColor = System.Drawing.Color.Black
        Me.SimpleButton14.Appearance.BackColor2 = System.Drawing.Color.Gainsboro
        Me.SimpleButton14.Appearance.ForeColor = System.Drawing.Color.White
        Me.SimpleButton14.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.SimpleButton14.Appearance.Options.UseBackColor = True
        Me.SimpleButton14.Appearance.Options.UseForeColor = True
        Me.SimpleButton14.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.SimpleButton14.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SimpleButton14.Location = New System.Drawing.Point(19, 266)
        Me.SimpleButton14.Name = "SimpleButton14"
        Me.SimpleButton14.Size = New System.Drawing.Size(502, 18)
        Me.SimpleButton14.TabIndex = 155
        Me.SimpleButton14.Text = "Abrir Plantilla seleccionada"
        Me.ListView_ModelosDocumentosInmobiliariaAlq.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader13, Me.ColumnHeader14})
        Me.ListView_ModelosDocumentosInmobiliariaAlq.ForeColor = System.Drawing.Color.Green
        Me.ListView_ModelosDocumentosInmobiliariaAlq.FullRowSelect = True
        Me.ListView_ModelosDocumentosInmobiliariaAlq.GridLines = True
        Me.ListView_ModelosDocumentosInmobiliariaAlq.LargeImageList = Me.ImageList2
        Me.ListView_ModelosDocumentosInmobiliariaAlq.Location = New System.Drawing.Point(19, 77)
        Me.ListView_ModelosDocumentosInmobiliariaAlq.MultiSelect = False
        Me.ListView_ModelosDocumentosInmobiliariaAlq.Name = "ListView_ModelosDocumentosInmobiliariaAlq"
        Me.ListView_ModelosDocumentosInmobiliariaAlq.Size = New System.Drawing.Size(502, 182)
        Me.ListView_ModelosDocumentosInmobiliariaAlq.SmallImageList = Me.ImageList2
        Me.ListView_ModelosDocumentosInmobiliariaAlq.TabIndex = 64
        Me.ListView_ModelosDocumentosInmobiliariaAlq.UseCompatibleStateImageBehavior = False
        Me.ListView_ModelosDocumentosInmobiliariaAlq.View = System.Windows.Forms.View.Details
        Me.ColumnHeader13.Text = ""
        Me.ColumnHeader13.Width = 50
        Me.ColumnHeader14.Text = "                                      Plantillas"
        Me.ColumnHeader14.Width = 420
        Me.ComboBox_Inquilinos.Location = New System.Drawing.Point(105, 14)
        Me.ComboBox_Inquilinos.Name = "ComboBox_Inquilinos"
        Me.ComboBox_Inquilinos.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.ComboBox_Inquilinos.Properties.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.ComboBox_Inquilinos.Properties.Appearance.Options.UseFont = True
        Me.ComboBox_Inquilinos.Properties.Appearance.Options.UseForeColor = True
        Me.ComboBox_Inquilinos.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ComboBox_Inquilinos.Size = New System.Drawing.Size(416, 20)
        Me.ComboBox_Inquilinos.TabIndex = 63
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.ForeColor = System.Drawing.Color.Black
        Me.Label36.Location = New System.Drawing.Point(32, 17)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(63, 13)
        Me.Label36.TabIndex = 62
        Me.Label36.Text = "Inquilino :"
        Me.Panel_Videos.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_Videos.Controls.Add(Me.TextBox_Rename)
        Me.Panel_Videos.Controls.Add(Me.SimpleButton2)
        Me.Panel_Videos.Controls.Add(Me.ListView2_Video)
        Me.Panel_Videos.Controls.Add(Me.Label_Video)
        Me.Panel_Videos.Controls.Add(Me.ProgressBarControl2)
        Me.Panel_Videos.Controls.Add(Me.SimpleButton6)
        Me.Panel_Videos.Controls.Add(Me.SimpleButton7)
        Me.Panel_Videos.Controls.Add(Me.SimpleButton8)
        Me.Panel_Videos.Controls.Add(Me.SimpleButton9)
        Me.Panel_Videos.Controls.Add(Me.ListView1_Video)
        Me.Panel_Videos.Location = New System.Drawing.Point(523, 741)
        Me.Panel_Videos.Name = "Panel_Videos"
        Me.Panel_Videos.Size = New System.Drawing.Size(580, 389)
        Me.Panel_Videos.TabIndex = 55
        Me.Panel_Videos.Visible = False
        Me.TextBox_Rename.Location = New System.Drawing.Point(197, 355)
        Me.TextBox_Rename.Name = "TextBox_Rename"
        Me.TextBox_Rename.Size = New System.Drawing.Size(180, 20)
        Me.TextBox_Rename.TabIndex = 153
        Me.TextBox_Rename.Visible = False
        Me.SimpleButton2.Appearance.BackColor = System.Drawing.Color.Black
        Me.SimpleButton2.Appearance.BackColor2 = System.Drawing.Color.Gainsboro
        Me.SimpleButton2.Appearance.ForeColor = System.Drawing.Color.White
        Me.SimpleButton2.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.SimpleButton2.Appearance.Options.UseBackColor = True
        Me.SimpleButton2.Appearance.Options.UseForeColor = True
        Me.SimpleButton2.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.SimpleButton2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SimpleButton2.Location = New System.Drawing.Point(3, 356)
        Me.SimpleButton2.Name = "SimpleButton2"
        Me.SimpleButton2.Size = New System.Drawing.Size(180, 18)
        Me.SimpleButton2.TabIndex = 152
        Me.SimpleButton2.Text = "Eliminar Video"
        Me.ListView2_Video.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader6, Me.ColumnHeader7})
        Me.ListView2_Video.Location = New System.Drawing.Point(432, 390)
        Me.ListView2_Video.Name = "ListView2_Video"
        Me.ListView2_Video.Size = New System.Drawing.Size(549, 174)
        Me.ListView2_Video.TabIndex = 151
        Me.ListView2_Video.UseCompatibleStateImageBehavior = False
        Me.ListView2_Video.View = System.Windows.Forms.View.Details
        Me.ListView2_Video.Visible = False
        Me.ColumnHeader6.Width = 200
        Me.ColumnHeader7.Width = 200
        Me.Label_Video.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.Label_Video.Appearance.BackColor2 = System.Drawing.Color.Transparent
        Me.Label_Video.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label_Video.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.Label_Video.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.Label_Video.Location = New System.Drawing.Point(3, 289)
        Me.Label_Video.Name = "Label_Video"
        Me.Label_Video.Size = New System.Drawing.Size(568, 18)
        Me.Label_Video.TabIndex = 150
        Me.ProgressBarControl2.Location = New System.Drawing.Point(3, 308)
        Me.ProgressBarControl2.Name = "ProgressBarControl2"
        Me.ProgressBarControl2.Properties.ShowTitle = True
        Me.ProgressBarControl2.Size = New System.Drawing.Size(569, 18)
        Me.ProgressBarControl2.TabIndex = 149
        Me.SimpleButton6.Appearance.BackColor = System.Drawing.Color.Black
        Me.SimpleButton6.Appearance.BackColor2 = System.Drawing.Color.Gainsboro
        Me.SimpleButton6.Appearance.ForeColor = System.Drawing.Color.White
        Me.SimpleButton6.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.SimpleButton6.Appearance.Options.UseBackColor = True
        Me.SimpleButton6.Appearance.Options.UseForeColor = True
        Me.SimpleButton6.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.SimpleButton6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SimpleButton6.Location = New System.Drawing.Point(392, 356)
        Me.SimpleButton6.Name = "SimpleButton6"
        Me.SimpleButton6.Size = New System.Drawing.Size(180, 18)
        Me.SimpleButton6.TabIndex = 146
        Me.SimpleButton6.Text = "Modificar el Nombre del Video"
        Me.SimpleButton7.Appearance.BackColor = System.Drawing.Color.Black
        Me.SimpleButton7.Appearance.BackColor2 = System.Drawing.Color.Gainsboro
        Me.SimpleButton7.Appearance.ForeColor = System.Drawing.Color.White
        Me.SimpleButton7.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.SimpleButton7.Appearance.Options.UseBackColor = True
        Me.SimpleButton7.Appearance.Options.UseForeColor = True
        Me.SimpleButton7.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.SimpleButton7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SimpleButton7.Location = New System.Drawing.Point(3, 332)
        Me.SimpleButton7.Name = "SimpleButton7"
        Me.SimpleButton7.Size = New System.Drawing.Size(180, 18)
        Me.SimpleButton7.TabIndex = 145
        Me.SimpleButton7.Text = "Añadir Nuevos Videos"
        Me.SimpleButton8.Appearance.BackColor = System.Drawing.Color.Black
        Me.SimpleButton8.Appearance.BackColor2 = System.Drawing.Color.Gainsboro
        Me.SimpleButton8.Appearance.ForeColor = System.Drawing.Color.White
        Me.SimpleButton8.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.SimpleButton8.Appearance.Options.UseBackColor = True
        Me.SimpleButton8.Appearance.Options.UseForeColor = True
        Me.SimpleButton8.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.SimpleButton8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SimpleButton8.Location = New System.Drawing.Point(392, 332)
        Me.SimpleButton8.Name = "SimpleButton8"
        Me.SimpleButton8.Size = New System.Drawing.Size(180, 18)
        Me.SimpleButton8.TabIndex = 144
        Me.SimpleButton8.Text = "Descargar Todos los Videos"
        Me.SimpleButton9.Appearance.BackColor = System.Drawing.Color.Black
        Me.SimpleButton9.Appearance.BackColor2 = System.Drawing.Color.Gainsboro
        Me.SimpleButton9.Appearance.ForeColor = System.Drawing.Color.White
        Me.SimpleButton9.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.SimpleButton9.Appearance.Options.UseBackColor = True
        Me.SimpleButton9.Appearance.Options.UseForeColor = True
        Me.SimpleButton9.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.SimpleButton9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SimpleButton9.Location = New System.Drawing.Point(197, 332)
        Me.SimpleButton9.Name = "SimpleButton9"
        Me.SimpleButton9.Size = New System.Drawing.Size(180, 18)
        Me.SimpleButton9.TabIndex = 142
        Me.SimpleButton9.Text = "Abrir Video"
        Me.ListView1_Video.AllowDrop = True
        Me.ListView1_Video.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader8, Me.ColumnHeader9, Me.ColumnHeader10})
        Me.ListView1_Video.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListView1_Video.FullRowSelect = True
        Me.ListView1_Video.LargeImageList = Me.ImageList1
        Me.ListView1_Video.Location = New System.Drawing.Point(3, 2)
        Me.ListView1_Video.MultiSelect = False
        Me.ListView1_Video.Name = "ListView1_Video"
        Me.ListView1_Video.Size = New System.Drawing.Size(569, 284)
        Me.ListView1_Video.SmallImageList = Me.ImageList1
        Me.ListView1_Video.TabIndex = 16
        Me.ListView1_Video.UseCompatibleStateImageBehavior = False
        Me.ListView1_Video.View = System.Windows.Forms.View.Tile
        Me.ColumnHeader8.Text = ""
        Me.ColumnHeader8.Width = 50
        Me.ColumnHeader9.Text = "Videos"
        Me.ColumnHeader9.Width = 600
        Me.ColumnHeader10.Width = 100
        Me.Panel_Documentos.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_Documentos.Controls.Add(Me.TextBox_Rename_Docu)
        Me.Panel_Documentos.Controls.Add(Me.ListView2)
        Me.Panel_Documentos.Controls.Add(Me.Button_EliminarDocumento)
        Me.Panel_Documentos.Controls.Add(Me.Label_Informacion)
        Me.Panel_Documentos.Controls.Add(Me.ProgressBarControl1)
        Me.Panel_Documentos.Controls.Add(Me.Button__EscanearDocumento)
        Me.Panel_Documentos.Controls.Add(Me.Button_ModificarNombreDocumento)
        Me.Panel_Documentos.Controls.Add(Me.Button_AñadirNuevosDocumentos)
        Me.Panel_Documentos.Controls.Add(Me.Button_DescargarTodosDocumentos)
        Me.Panel_Documentos.Controls.Add(Me.Button_AbrirDocumento)
        Me.Panel_Documentos.Controls.Add(Me.ListView1)
        Me.Panel_Documentos.Location = New System.Drawing.Point(873, 526)
        Me.Panel_Documentos.Name = "Panel_Documentos"
        Me.Panel_Documentos.Size = New System.Drawing.Size(580, 389)
        Me.Panel_Documentos.TabIndex = 51
        Me.Panel_Documentos.Visible = False
        Me.TextBox_Rename_Docu.Location = New System.Drawing.Point(501, 386)
        Me.TextBox_Rename_Docu.Name = "TextBox_Rename_Docu"
        Me.TextBox_Rename_Docu.Size = New System.Drawing.Size(180, 20)
        Me.TextBox_Rename_Docu.TabIndex = 154
        Me.TextBox_Rename_Docu.Visible = False
        Me.ListView2.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.Fecha01, Me.Documento01})
        Me.ListView2.Location = New System.Drawing.Point(487, 416)
        Me.ListView2.Name = "ListView2"
        Me.ListView2.Size = New System.Drawing.Size(549, 174)
        Me.ListView2.TabIndex = 151
        Me.ListView2.UseCompatibleStateImageBehavior = False
        Me.ListView2.View = System.Windows.Forms.View.Details
        Me.ListView2.Visible = False
        Me.Fecha01.Width = 200
        Me.Documento01.Width = 200
        Me.Button_EliminarDocumento.Appearance.BackColor = System.Drawing.Color.Black
        Me.Button_EliminarDocumento.Appearance.BackColor2 = System.Drawing.Color.Gainsboro
        Me.Button_EliminarDocumento.Appearance.ForeColor = System.Drawing.Color.White
        Me.Button_EliminarDocumento.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.Button_EliminarDocumento.Appearance.Options.UseBackColor = True
        Me.Button_EliminarDocumento.Appearance.Options.UseForeColor = True
        Me.Button_EliminarDocumento.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.Button_EliminarDocumento.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_EliminarDocumento.Location = New System.Drawing.Point(4, 362)
        Me.Button_EliminarDocumento.Name = "Button_EliminarDocumento"
        Me.Button_EliminarDocumento.Size = New System.Drawing.Size(180, 18)
        Me.Button_EliminarDocumento.TabIndex = 152
        Me.Button_EliminarDocumento.Text = "Eliminar Documento"
        Me.Label_Informacion.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.Label_Informacion.Appearance.BackColor2 = System.Drawing.Color.Transparent
        Me.Label_Informacion.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label_Informacion.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.Label_Informacion.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.Label_Informacion.Location = New System.Drawing.Point(4, 304)
        Me.Label_Informacion.Name = "Label_Informacion"
        Me.Label_Informacion.Size = New System.Drawing.Size(568, 16)
        Me.Label_Informacion.TabIndex = 150
        Me.ProgressBarControl1.Location = New System.Drawing.Point(4, 321)
        Me.ProgressBarControl1.Name = "ProgressBarControl1"
        Me.ProgressBarControl1.Properties.ShowTitle = True
        Me.ProgressBarControl1.Size = New System.Drawing.Size(569, 15)
        Me.ProgressBarControl1.TabIndex = 149
        Me.Button__EscanearDocumento.Appearance.BackColor = System.Drawing.Color.Black
        Me.Button__EscanearDocumento.Appearance.BackColor2 = System.Drawing.Color.Gainsboro
        Me.Button__EscanearDocumento.Appearance.ForeColor = System.Drawing.Color.White
        Me.Button__EscanearDocumento.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.Button__EscanearDocumento.Appearance.Options.UseBackColor = True
        Me.Button__EscanearDocumento.Appearance.Options.UseForeColor = True
        Me.Button__EscanearDocumento.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.Button__EscanearDocumento.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button__EscanearDocumento.Location = New System.Drawing.Point(198, 362)
        Me.Button__EscanearDocumento.Name = "Button__EscanearDocumento"
        Me.Button__EscanearDocumento.Size = New System.Drawing.Size(180, 18)
        Me.Button__EscanearDocumento.TabIndex = 147
        Me.Button__EscanearDocumento.Text = "Escanear Documento"
        Me.Button_ModificarNombreDocumento.Appearance.BackColor = System.Drawing.Color.Black
        Me.Button_ModificarNombreDocumento.Appearance.BackColor2 = System.Drawing.Color.Gainsboro
        Me.Button_ModificarNombreDocumento.Appearance.ForeColor = System.Drawing.Color.White
        Me.Button_ModificarNombreDocumento.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.Button_ModificarNombreDocumento.Appearance.Options.UseBackColor = True
        Me.Button_ModificarNombreDocumento.Appearance.Options.UseForeColor = True
        Me.Button_ModificarNombreDocumento.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.Button_ModificarNombreDocumento.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_ModificarNombreDocumento.Location = New System.Drawing.Point(393, 362)
        Me.Button_ModificarNombreDocumento.Name = "Button_ModificarNombreDocumento"
        Me.Button_ModificarNombreDocumento.Size = New System.Drawing.Size(180, 18)
        Me.Button_ModificarNombreDocumento.TabIndex = 146
        Me.Button_ModificarNombreDocumento.Text = "Modificar el Nombre del Documento"
        Me.Button_AñadirNuevosDocumentos.Appearance.BackColor = System.Drawing.Color.Black
        Me.Button_AñadirNuevosDocumentos.Appearance.BackColor2 = System.Drawing.Color.Gainsboro
        Me.Button_AñadirNuevosDocumentos.Appearance.ForeColor = System.Drawing.Color.White
        Me.Button_AñadirNuevosDocumentos.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.Button_AñadirNuevosDocumentos.Appearance.Options.UseBackColor = True
        Me.Button_AñadirNuevosDocumentos.Appearance.Options.UseForeColor = True
        Me.Button_AñadirNuevosDocumentos.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.Button_AñadirNuevosDocumentos.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_AñadirNuevosDocumentos.Location = New System.Drawing.Point(4, 340)
        Me.Button_AñadirNuevosDocumentos.Name = "Button_AñadirNuevosDocumentos"
        Me.Button_AñadirNuevosDocumentos.Size = New System.Drawing.Size(180, 18)
        Me.Button_AñadirNuevosDocumentos.TabIndex = 145
        Me.Button_AñadirNuevosDocumentos.Text = "Añadir Nuevos Documentos"
        Me.Button_DescargarTodosDocumentos.Appearance.BackColor = System.Drawing.Color.Black
        Me.Button_DescargarTodosDocumentos.Appearance.BackColor2 = System.Drawing.Color.Gainsboro
        Me.Button_DescargarTodosDocumentos.Appearance.ForeColor = System.Drawing.Color.White
        Me.Button_DescargarTodosDocumentos.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
    End Sub

End Class
