Partial Class Ficha_Inmueble
    Inherits System.Windows.Forms.Form

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Ficha_Inmueble))
        Me.Button_DescargarTodosDocumentos.Appearance.Options.UseBackColor = True
        Me.Button_DescargarTodosDocumentos.Appearance.Options.UseForeColor = True
        Me.Button_DescargarTodosDocumentos.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.Button_DescargarTodosDocumentos.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_DescargarTodosDocumentos.Location = New System.Drawing.Point(393, 340)
        Me.Button_DescargarTodosDocumentos.Name = "Button_DescargarTodosDocumentos"
        Me.Button_DescargarTodosDocumentos.Size = New System.Drawing.Size(180, 18)
        Me.Button_DescargarTodosDocumentos.TabIndex = 144
        Me.Button_DescargarTodosDocumentos.Text = "Descargar Todos los Documentos"
        Me.Button_AbrirDocumento.Appearance.BackColor = System.Drawing.Color.Black
        Me.Button_AbrirDocumento.Appearance.BackColor2 = System.Drawing.Color.Gainsboro
        Me.Button_AbrirDocumento.Appearance.ForeColor = System.Drawing.Color.White
        Me.Button_AbrirDocumento.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.Button_AbrirDocumento.Appearance.Options.UseBackColor = True
        Me.Button_AbrirDocumento.Appearance.Options.UseForeColor = True
        Me.Button_AbrirDocumento.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.Button_AbrirDocumento.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_AbrirDocumento.Location = New System.Drawing.Point(198, 340)
        Me.Button_AbrirDocumento.Name = "Button_AbrirDocumento"
        Me.Button_AbrirDocumento.Size = New System.Drawing.Size(180, 18)
        Me.Button_AbrirDocumento.TabIndex = 142
        Me.Button_AbrirDocumento.Text = "Abrir Documento"
        Me.ListView1.AllowDrop = True
        Me.ListView1.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader3, Me.ColumnHeader4, Me.ColumnHeader5})
        Me.ListView1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListView1.FullRowSelect = True
        Me.ListView1.LargeImageList = Me.ImageList1
        Me.ListView1.Location = New System.Drawing.Point(3, 3)
        Me.ListView1.MultiSelect = False
        Me.ListView1.Name = "ListView1"
        Me.ListView1.Size = New System.Drawing.Size(569, 296)
        Me.ListView1.SmallImageList = Me.ImageList1
        Me.ListView1.TabIndex = 16
        Me.ListView1.UseCompatibleStateImageBehavior = False
        Me.ListView1.View = System.Windows.Forms.View.Details
        Me.ColumnHeader3.Text = ""
        Me.ColumnHeader3.Width = 50
        Me.ColumnHeader4.Text = "Documentos"
        Me.ColumnHeader4.Width = 600
        Me.ColumnHeader5.Width = 100
        Me.Panel_Caracteristicas.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_Caracteristicas.Controls.Add(Me.Label25)
        Me.Panel_Caracteristicas.Controls.Add(Me.Panel2)
        Me.Panel_Caracteristicas.Controls.Add(Me.CheckBox_Caracteristicas_PisoNuevo)
        Me.Panel_Caracteristicas.Controls.Add(Me.CheckBox_Caracteristicas_CocinaAmueblada)
        Me.Panel_Caracteristicas.Controls.Add(Me.TextBox_Caracteristicas_NumGarages)
        Me.Panel_Caracteristicas.Controls.Add(Me.TextBox_Caracteristicas_NumAseos)
        Me.Panel_Caracteristicas.Controls.Add(Me.CheckBox_Caracteristicas_PisoAmueblado)
        Me.Panel_Caracteristicas.Controls.Add(Me.TextBox_Caracteristicas_NumBaños)
        Me.Panel_Caracteristicas.Controls.Add(Me.TextBox_Caracteristicas_NumAscensores)
        Me.Panel_Caracteristicas.Controls.Add(Me.TextBox_Caracteristicas_NumTrasteros)
        Me.Panel_Caracteristicas.Controls.Add(Me.TextBox_Caracteristicas_NumDormitorios)
        Me.Panel_Caracteristicas.Controls.Add(Me.TextBox_Caracteristicas_MetrosConstruidos)
        Me.Panel_Caracteristicas.Controls.Add(Me.TextBox_Caracteristicas_MetrosUtiles)
        Me.Panel_Caracteristicas.Controls.Add(Me.TextBox_Caracteristicas_MetrosTotales)
        Me.Panel_Caracteristicas.Controls.Add(Me.TextBox_Caracteristicas_AñoConstruccion)
        Me.Panel_Caracteristicas.Controls.Add(Me.Label_Car_NumAseos)
        Me.Panel_Caracteristicas.Controls.Add(Me.Label_Car_NumGarajes)
        Me.Panel_Caracteristicas.Controls.Add(Me.Label_Car_NumBañ)
        Me.Panel_Caracteristicas.Controls.Add(Me.Label_Car_NumAsce)
        Me.Panel_Caracteristicas.Controls.Add(Me.Label16)
        Me.Panel_Caracteristicas.Controls.Add(Me.Label15)
        Me.Panel_Caracteristicas.Controls.Add(Me.Label14)
        Me.Panel_Caracteristicas.Controls.Add(Me.Label13)
        Me.Panel_Caracteristicas.Controls.Add(Me.Label12)
        Me.Panel_Caracteristicas.Location = New System.Drawing.Point(806, 487)
        Me.Panel_Caracteristicas.Name = "Panel_Caracteristicas"
        Me.Panel_Caracteristicas.Size = New System.Drawing.Size(580, 389)
        Me.Panel_Caracteristicas.TabIndex = 44
        Me.Panel_Caracteristicas.Visible = False
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.Black
        Me.Label25.Location = New System.Drawing.Point(246, 40)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(125, 13)
        Me.Label25.TabIndex = 41
        Me.Label25.Text = "Número de Trasteros"
        '
        'Panel2
        '
        Me.Panel2.AutoSize = True
        Me.Panel2.BackgroundImage = CType(resources.GetObject("Panel2.BackgroundImage"), System.Drawing.Image)
        Me.Panel2.Controls.Add(Me.TextBox_ConsumoEnergia)
        Me.Panel2.Controls.Add(Me.TextBox_EmisionesCO2)
        Me.Panel2.Controls.Add(Me.RadioButton_Calificacion_G)
        Me.Panel2.Controls.Add(Me.RadioButton_Calificacion_F)
        Me.Panel2.Controls.Add(Me.RadioButton_Calificacion_E)
        Me.Panel2.Controls.Add(Me.RadioButton_Calificacion_D)
        Me.Panel2.Controls.Add(Me.RadioButton_Calificacion_C)
        Me.Panel2.Controls.Add(Me.RadioButton_Calificacion_B)
        Me.Panel2.Controls.Add(Me.RadioButton_Calificacion_A)
        Me.Panel2.Location = New System.Drawing.Point(213, 163)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(308, 211)
        Me.Panel2.TabIndex = 40
        '
        'TextBox_ConsumoEnergia
        '
        Me.TextBox_ConsumoEnergia.BackColor = System.Drawing.Color.White
        Me.TextBox_ConsumoEnergia.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_ConsumoEnergia.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox_ConsumoEnergia.Location = New System.Drawing.Point(236, 107)
        Me.TextBox_ConsumoEnergia.Name = "TextBox_ConsumoEnergia"
        Me.TextBox_ConsumoEnergia.Size = New System.Drawing.Size(66, 21)
        Me.TextBox_ConsumoEnergia.TabIndex = 10
        Me.TextBox_ConsumoEnergia.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox_ConsumoEnergia.Visible = False
        '
        'TextBox_EmisionesCO2
        '
        Me.TextBox_EmisionesCO2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_EmisionesCO2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox_EmisionesCO2.Location = New System.Drawing.Point(158, 107)
        Me.TextBox_EmisionesCO2.Name = "TextBox_EmisionesCO2"
        Me.TextBox_EmisionesCO2.Size = New System.Drawing.Size(63, 21)
        Me.TextBox_EmisionesCO2.TabIndex = 9
        Me.TextBox_EmisionesCO2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox_EmisionesCO2.Visible = False
        '
        'RadioButton_Calificacion_G
        '
        Me.RadioButton_Calificacion_G.AutoSize = True
        Me.RadioButton_Calificacion_G.BackColor = System.Drawing.Color.White
        Me.RadioButton_Calificacion_G.Location = New System.Drawing.Point(137, 189)
        Me.RadioButton_Calificacion_G.Name = "RadioButton_Calificacion_G"
        Me.RadioButton_Calificacion_G.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton_Calificacion_G.TabIndex = 8
        Me.RadioButton_Calificacion_G.TabStop = True
        Me.RadioButton_Calificacion_G.UseVisualStyleBackColor = False
        '
        'RadioButton_Calificacion_F
        '
        Me.RadioButton_Calificacion_F.AutoSize = True
        Me.RadioButton_Calificacion_F.BackColor = System.Drawing.Color.White
        Me.RadioButton_Calificacion_F.Location = New System.Drawing.Point(137, 163)
        Me.RadioButton_Calificacion_F.Name = "RadioButton_Calificacion_F"
        Me.RadioButton_Calificacion_F.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton_Calificacion_F.TabIndex = 7
        Me.RadioButton_Calificacion_F.TabStop = True
        Me.RadioButton_Calificacion_F.UseVisualStyleBackColor = False
        '
        'RadioButton_Calificacion_E
        '
        Me.RadioButton_Calificacion_E.AutoSize = True
        Me.RadioButton_Calificacion_E.BackColor = System.Drawing.Color.White
        Me.RadioButton_Calificacion_E.Location = New System.Drawing.Point(137, 137)
        Me.RadioButton_Calificacion_E.Name = "RadioButton_Calificacion_E"
        Me.RadioButton_Calificacion_E.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton_Calificacion_E.TabIndex = 6
        Me.RadioButton_Calificacion_E.TabStop = True
        Me.RadioButton_Calificacion_E.UseVisualStyleBackColor = False
        '
        'RadioButton_Calificacion_D
        '
        Me.RadioButton_Calificacion_D.AutoSize = True
        Me.RadioButton_Calificacion_D.BackColor = System.Drawing.Color.White
        Me.RadioButton_Calificacion_D.Location = New System.Drawing.Point(137, 111)
        Me.RadioButton_Calificacion_D.Name = "RadioButton_Calificacion_D"
        Me.RadioButton_Calificacion_D.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton_Calificacion_D.TabIndex = 5
        Me.RadioButton_Calificacion_D.TabStop = True
        Me.RadioButton_Calificacion_D.UseVisualStyleBackColor = False
        '
        'RadioButton_Calificacion_C
        '
        Me.RadioButton_Calificacion_C.AutoSize = True
        Me.RadioButton_Calificacion_C.BackColor = System.Drawing.Color.White
        Me.RadioButton_Calificacion_C.Location = New System.Drawing.Point(137, 85)
        Me.RadioButton_Calificacion_C.Name = "RadioButton_Calificacion_C"
        Me.RadioButton_Calificacion_C.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton_Calificacion_C.TabIndex = 4
        Me.RadioButton_Calificacion_C.TabStop = True
        Me.RadioButton_Calificacion_C.UseVisualStyleBackColor = False
        '
        'RadioButton_Calificacion_B
        '
        Me.RadioButton_Calificacion_B.AutoSize = True
        Me.RadioButton_Calificacion_B.BackColor = System.Drawing.Color.White
        Me.RadioButton_Calificacion_B.Location = New System.Drawing.Point(137, 59)
        Me.RadioButton_Calificacion_B.Name = "RadioButton_Calificacion_B"
        Me.RadioButton_Calificacion_B.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton_Calificacion_B.TabIndex = 3
        Me.RadioButton_Calificacion_B.TabStop = True
        Me.RadioButton_Calificacion_B.UseVisualStyleBackColor = False
        '
        'RadioButton_Calificacion_A
        '
        Me.RadioButton_Calificacion_A.AutoSize = True
        Me.RadioButton_Calificacion_A.BackColor = System.Drawing.Color.White
        Me.RadioButton_Calificacion_A.Location = New System.Drawing.Point(137, 33)
        Me.RadioButton_Calificacion_A.Name = "RadioButton_Calificacion_A"
        Me.RadioButton_Calificacion_A.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton_Calificacion_A.TabIndex = 2
        Me.RadioButton_Calificacion_A.TabStop = True
        Me.RadioButton_Calificacion_A.UseVisualStyleBackColor = False
        '
        'CheckBox_Caracteristicas_PisoNuevo
        '
        Me.CheckBox_Caracteristicas_PisoNuevo.AutoSize = True
        Me.CheckBox_Caracteristicas_PisoNuevo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox_Caracteristicas_PisoNuevo.Location = New System.Drawing.Point(14, 170)
        Me.CheckBox_Caracteristicas_PisoNuevo.Name = "CheckBox_Caracteristicas_PisoNuevo"
        Me.CheckBox_Caracteristicas_PisoNuevo.Size = New System.Drawing.Size(91, 17)
        Me.CheckBox_Caracteristicas_PisoNuevo.TabIndex = 36
        Me.CheckBox_Caracteristicas_PisoNuevo.Text = "Piso Nuevo"
        Me.CheckBox_Caracteristicas_PisoNuevo.UseVisualStyleBackColor = True
        '
        'CheckBox_Caracteristicas_CocinaAmueblada
        '
        Me.CheckBox_Caracteristicas_CocinaAmueblada.AutoSize = True
        Me.CheckBox_Caracteristicas_CocinaAmueblada.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox_Caracteristicas_CocinaAmueblada.Location = New System.Drawing.Point(14, 144)
        Me.CheckBox_Caracteristicas_CocinaAmueblada.Name = "CheckBox_Caracteristicas_CocinaAmueblada"
        Me.CheckBox_Caracteristicas_CocinaAmueblada.Size = New System.Drawing.Size(131, 17)
        Me.CheckBox_Caracteristicas_CocinaAmueblada.TabIndex = 35
        Me.CheckBox_Caracteristicas_CocinaAmueblada.Text = "Cocina Amueblada"
        Me.CheckBox_Caracteristicas_CocinaAmueblada.UseVisualStyleBackColor = True
        '
        'TextBox_Caracteristicas_NumGarages
        '
        Me.TextBox_Caracteristicas_NumGarages.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Caracteristicas_NumGarages.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox_Caracteristicas_NumGarages.Location = New System.Drawing.Point(413, 129)
        Me.TextBox_Caracteristicas_NumGarages.Name = "TextBox_Caracteristicas_NumGarages"
        Me.TextBox_Caracteristicas_NumGarages.Size = New System.Drawing.Size(70, 20)
        Me.TextBox_Caracteristicas_NumGarages.TabIndex = 34
        Me.TextBox_Caracteristicas_NumGarages.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox_Caracteristicas_NumAseos
        '
        Me.TextBox_Caracteristicas_NumAseos.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Caracteristicas_NumAseos.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox_Caracteristicas_NumAseos.Location = New System.Drawing.Point(413, 106)
        Me.TextBox_Caracteristicas_NumAseos.Name = "TextBox_Caracteristicas_NumAseos"
        Me.TextBox_Caracteristicas_NumAseos.Size = New System.Drawing.Size(70, 20)
        Me.TextBox_Caracteristicas_NumAseos.TabIndex = 33
        Me.TextBox_Caracteristicas_NumAseos.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CheckBox_Caracteristicas_PisoAmueblado
        '
        Me.CheckBox_Caracteristicas_PisoAmueblado.AutoSize = True
        Me.CheckBox_Caracteristicas_PisoAmueblado.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox_Caracteristicas_PisoAmueblado.Location = New System.Drawing.Point(14, 118)
        Me.CheckBox_Caracteristicas_PisoAmueblado.Name = "CheckBox_Caracteristicas_PisoAmueblado"
        Me.CheckBox_Caracteristicas_PisoAmueblado.Size = New System.Drawing.Size(116, 17)
        Me.CheckBox_Caracteristicas_PisoAmueblado.TabIndex = 32
        Me.CheckBox_Caracteristicas_PisoAmueblado.Text = "Piso Amueblado"
        Me.CheckBox_Caracteristicas_PisoAmueblado.UseVisualStyleBackColor = True
        '
        'TextBox_Caracteristicas_NumBaños
        '
        Me.TextBox_Caracteristicas_NumBaños.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Caracteristicas_NumBaños.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox_Caracteristicas_NumBaños.Location = New System.Drawing.Point(413, 83)
        Me.TextBox_Caracteristicas_NumBaños.Name = "TextBox_Caracteristicas_NumBaños"
        Me.TextBox_Caracteristicas_NumBaños.Size = New System.Drawing.Size(70, 20)
        Me.TextBox_Caracteristicas_NumBaños.TabIndex = 31
        Me.TextBox_Caracteristicas_NumBaños.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox_Caracteristicas_NumAscensores
        '
        Me.TextBox_Caracteristicas_NumAscensores.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Caracteristicas_NumAscensores.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox_Caracteristicas_NumAscensores.Location = New System.Drawing.Point(413, 60)
        Me.TextBox_Caracteristicas_NumAscensores.Name = "TextBox_Caracteristicas_NumAscensores"
        Me.TextBox_Caracteristicas_NumAscensores.Size = New System.Drawing.Size(70, 20)
        Me.TextBox_Caracteristicas_NumAscensores.TabIndex = 30
        Me.TextBox_Caracteristicas_NumAscensores.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox_Caracteristicas_NumTrasteros
        '
        Me.TextBox_Caracteristicas_NumTrasteros.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Caracteristicas_NumTrasteros.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox_Caracteristicas_NumTrasteros.Location = New System.Drawing.Point(413, 37)
        Me.TextBox_Caracteristicas_NumTrasteros.Name = "TextBox_Caracteristicas_NumTrasteros"
        Me.TextBox_Caracteristicas_NumTrasteros.Size = New System.Drawing.Size(70, 20)
        Me.TextBox_Caracteristicas_NumTrasteros.TabIndex = 29
        Me.TextBox_Caracteristicas_NumTrasteros.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox_Caracteristicas_NumDormitorios
        '
        Me.TextBox_Caracteristicas_NumDormitorios.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Caracteristicas_NumDormitorios.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox_Caracteristicas_NumDormitorios.Location = New System.Drawing.Point(413, 14)
        Me.TextBox_Caracteristicas_NumDormitorios.Name = "TextBox_Caracteristicas_NumDormitorios"
        Me.TextBox_Caracteristicas_NumDormitorios.Size = New System.Drawing.Size(70, 20)
        Me.TextBox_Caracteristicas_NumDormitorios.TabIndex = 28
        Me.TextBox_Caracteristicas_NumDormitorios.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox_Caracteristicas_MetrosConstruidos
        '
        Me.TextBox_Caracteristicas_MetrosConstruidos.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Caracteristicas_MetrosConstruidos.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox_Caracteristicas_MetrosConstruidos.Location = New System.Drawing.Point(142, 90)
        Me.TextBox_Caracteristicas_MetrosConstruidos.Name = "TextBox_Caracteristicas_MetrosConstruidos"
        Me.TextBox_Caracteristicas_MetrosConstruidos.Size = New System.Drawing.Size(70, 20)
        Me.TextBox_Caracteristicas_MetrosConstruidos.TabIndex = 27
        Me.TextBox_Caracteristicas_MetrosConstruidos.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox_Caracteristicas_MetrosUtiles
        '
        Me.TextBox_Caracteristicas_MetrosUtiles.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Caracteristicas_MetrosUtiles.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox_Caracteristicas_MetrosUtiles.Location = New System.Drawing.Point(142, 65)
        Me.TextBox_Caracteristicas_MetrosUtiles.Name = "TextBox_Caracteristicas_MetrosUtiles"
        Me.TextBox_Caracteristicas_MetrosUtiles.Size = New System.Drawing.Size(70, 20)
        Me.TextBox_Caracteristicas_MetrosUtiles.TabIndex = 26
        Me.TextBox_Caracteristicas_MetrosUtiles.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox_Caracteristicas_MetrosTotales
        '
        Me.TextBox_Caracteristicas_MetrosTotales.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Caracteristicas_MetrosTotales.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox_Caracteristicas_MetrosTotales.Location = New System.Drawing.Point(142, 39)
        Me.TextBox_Caracteristicas_MetrosTotales.Name = "TextBox_Caracteristicas_MetrosTotales"
        Me.TextBox_Caracteristicas_MetrosTotales.Size = New System.Drawing.Size(70, 20)
        Me.TextBox_Caracteristicas_MetrosTotales.TabIndex = 25
        Me.TextBox_Caracteristicas_MetrosTotales.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox_Caracteristicas_AñoConstruccion
        '
        Me.TextBox_Caracteristicas_AñoConstruccion.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Caracteristicas_AñoConstruccion.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox_Caracteristicas_AñoConstruccion.Location = New System.Drawing.Point(142, 14)
        Me.TextBox_Caracteristicas_AñoConstruccion.Name = "TextBox_Caracteristicas_AñoConstruccion"
        Me.TextBox_Caracteristicas_AñoConstruccion.Size = New System.Drawing.Size(70, 20)
        Me.TextBox_Caracteristicas_AñoConstruccion.TabIndex = 24
        Me.TextBox_Caracteristicas_AñoConstruccion.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label_Car_NumAseos
        '
        Me.Label_Car_NumAseos.AutoSize = True
        Me.Label_Car_NumAseos.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Car_NumAseos.ForeColor = System.Drawing.Color.Black
        Me.Label_Car_NumAseos.Location = New System.Drawing.Point(246, 109)
        Me.Label_Car_NumAseos.Name = "Label_Car_NumAseos"
        Me.Label_Car_NumAseos.Size = New System.Drawing.Size(106, 13)
        Me.Label_Car_NumAseos.TabIndex = 21
        Me.Label_Car_NumAseos.Text = "Número de Aseos"
        '
        'Label_Car_NumGarajes
        '
        Me.Label_Car_NumGarajes.AutoSize = True
        Me.Label_Car_NumGarajes.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Car_NumGarajes.ForeColor = System.Drawing.Color.Black
        Me.Label_Car_NumGarajes.Location = New System.Drawing.Point(246, 132)
        Me.Label_Car_NumGarajes.Name = "Label_Car_NumGarajes"
        Me.Label_Car_NumGarajes.Size = New System.Drawing.Size(115, 13)
        Me.Label_Car_NumGarajes.TabIndex = 20
        Me.Label_Car_NumGarajes.Text = "Número de Garajes"
        '
        'Label_Car_NumBañ
        '
        Me.Label_Car_NumBañ.AutoSize = True
        Me.Label_Car_NumBañ.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Car_NumBañ.ForeColor = System.Drawing.Color.Black
        Me.Label_Car_NumBañ.Location = New System.Drawing.Point(246, 86)
        Me.Label_Car_NumBañ.Name = "Label_Car_NumBañ"
        Me.Label_Car_NumBañ.Size = New System.Drawing.Size(107, 13)
        Me.Label_Car_NumBañ.TabIndex = 19
        Me.Label_Car_NumBañ.Text = "Número de Baños"
        '
        'Label_Car_NumAsce
        '
        Me.Label_Car_NumAsce.AutoSize = True
        Me.Label_Car_NumAsce.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Car_NumAsce.ForeColor = System.Drawing.Color.Black
        Me.Label_Car_NumAsce.Location = New System.Drawing.Point(246, 63)
        Me.Label_Car_NumAsce.Name = "Label_Car_NumAsce"
        Me.Label_Car_NumAsce.Size = New System.Drawing.Size(143, 13)
        Me.Label_Car_NumAsce.TabIndex = 18
        Me.Label_Car_NumAsce.Text = "Números de Ascensores"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.Black
        Me.Label16.Location = New System.Drawing.Point(246, 17)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(135, 13)
        Me.Label16.TabIndex = 16
        Me.Label16.Text = "Número de Dormitorios"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Black
        Me.Label15.Location = New System.Drawing.Point(11, 93)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(115, 13)
        Me.Label15.TabIndex = 15
        Me.Label15.Text = "Metros Construidos"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Black
        Me.Label14.Location = New System.Drawing.Point(11, 68)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(81, 13)
        Me.Label14.TabIndex = 14
        Me.Label14.Text = "Metros Útiles"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Black
        Me.Label13.Location = New System.Drawing.Point(11, 42)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(91, 13)
        Me.Label13.TabIndex = 13
        Me.Label13.Text = "Metros Totales"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Black
        Me.Label12.Location = New System.Drawing.Point(11, 17)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(125, 13)
        Me.Label12.TabIndex = 12
        Me.Label12.Text = "Año de Construcción"
        Me.Panel_Instalaciones.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_Instalaciones.Controls.Add(Me.CheckBox_Instalaciones_FibraOptica)
        Me.Panel_Instalaciones.Controls.Add(Me.CheckBox_Instalaciones_Internet)
        Me.Panel_Instalaciones.Controls.Add(Me.CheckBox_Instalaciones_Telefono)
        Me.Panel_Instalaciones.Controls.Add(Me.CheckBox_Instalaciones_Electricidad)
        Me.Panel_Instalaciones.Controls.Add(Me.CheckBox_Instalaciones_Gas)
        Me.Panel_Instalaciones.Controls.Add(Me.TextBox_Instalaciones_OtrasInstalaciones)
        Me.Panel_Instalaciones.Controls.Add(Me.Label26)
        Me.Panel_Instalaciones.Location = New System.Drawing.Point(927, 679)
        Me.Panel_Instalaciones.Name = "Panel_Instalaciones"
        Me.Panel_Instalaciones.Size = New System.Drawing.Size(580, 389)
        Me.Panel_Instalaciones.TabIndex = 46
        Me.Panel_Instalaciones.Visible = False
        '
        'CheckBox_Instalaciones_FibraOptica
        '
        Me.CheckBox_Instalaciones_FibraOptica.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CheckBox_Instalaciones_FibraOptica.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox_Instalaciones_FibraOptica.Location = New System.Drawing.Point(12, 131)
        Me.CheckBox_Instalaciones_FibraOptica.Name = "CheckBox_Instalaciones_FibraOptica"
        Me.CheckBox_Instalaciones_FibraOptica.Size = New System.Drawing.Size(200, 17)
        Me.CheckBox_Instalaciones_FibraOptica.TabIndex = 37
        Me.CheckBox_Instalaciones_FibraOptica.Text = "Disponibilidad Fibra Optica"
        Me.CheckBox_Instalaciones_FibraOptica.UseVisualStyleBackColor = True
        '
        'CheckBox_Instalaciones_Internet
        '
        Me.CheckBox_Instalaciones_Internet.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CheckBox_Instalaciones_Internet.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox_Instalaciones_Internet.Location = New System.Drawing.Point(12, 104)
        Me.CheckBox_Instalaciones_Internet.Name = "CheckBox_Instalaciones_Internet"
        Me.CheckBox_Instalaciones_Internet.Size = New System.Drawing.Size(200, 17)
        Me.CheckBox_Instalaciones_Internet.TabIndex = 36
        Me.CheckBox_Instalaciones_Internet.Text = "Instalación de Internet"
        Me.CheckBox_Instalaciones_Internet.UseVisualStyleBackColor = True
        '
        'CheckBox_Instalaciones_Telefono
        '
        Me.CheckBox_Instalaciones_Telefono.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CheckBox_Instalaciones_Telefono.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox_Instalaciones_Telefono.Location = New System.Drawing.Point(12, 77)
        Me.CheckBox_Instalaciones_Telefono.Name = "CheckBox_Instalaciones_Telefono"
        Me.CheckBox_Instalaciones_Telefono.Size = New System.Drawing.Size(200, 17)
        Me.CheckBox_Instalaciones_Telefono.TabIndex = 35
        Me.CheckBox_Instalaciones_Telefono.Text = "Instalación de Teléfono"
        Me.CheckBox_Instalaciones_Telefono.UseVisualStyleBackColor = True
        '
        'CheckBox_Instalaciones_Electricidad
        '
        Me.CheckBox_Instalaciones_Electricidad.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CheckBox_Instalaciones_Electricidad.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox_Instalaciones_Electricidad.Location = New System.Drawing.Point(12, 46)
        Me.CheckBox_Instalaciones_Electricidad.Name = "CheckBox_Instalaciones_Electricidad"
        Me.CheckBox_Instalaciones_Electricidad.Size = New System.Drawing.Size(200, 21)
        Me.CheckBox_Instalaciones_Electricidad.TabIndex = 34
        Me.CheckBox_Instalaciones_Electricidad.Text = "Instalación de Electricidad"
        Me.CheckBox_Instalaciones_Electricidad.UseVisualStyleBackColor = True
        '
        'CheckBox_Instalaciones_Gas
        '
        Me.CheckBox_Instalaciones_Gas.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CheckBox_Instalaciones_Gas.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox_Instalaciones_Gas.Location = New System.Drawing.Point(12, 19)
        Me.CheckBox_Instalaciones_Gas.Name = "CheckBox_Instalaciones_Gas"
        Me.CheckBox_Instalaciones_Gas.Size = New System.Drawing.Size(200, 17)
        Me.CheckBox_Instalaciones_Gas.TabIndex = 33
        Me.CheckBox_Instalaciones_Gas.Text = "Instalación de Gas"
        Me.CheckBox_Instalaciones_Gas.UseVisualStyleBackColor = True
        '
        'TextBox_Instalaciones_OtrasInstalaciones
        '
        Me.TextBox_Instalaciones_OtrasInstalaciones.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Instalaciones_OtrasInstalaciones.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox_Instalaciones_OtrasInstalaciones.Location = New System.Drawing.Point(158, 155)
        Me.TextBox_Instalaciones_OtrasInstalaciones.Name = "TextBox_Instalaciones_OtrasInstalaciones"
        Me.TextBox_Instalaciones_OtrasInstalaciones.Size = New System.Drawing.Size(224, 20)
        Me.TextBox_Instalaciones_OtrasInstalaciones.TabIndex = 26
        Me.TextBox_Instalaciones_OtrasInstalaciones.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.Black
        Me.Label26.Location = New System.Drawing.Point(12, 158)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(116, 13)
        Me.Label26.TabIndex = 25
        Me.Label26.Text = "Otras Instalaciones"
        Me.Panel_Fotos.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_Fotos.Controls.Add(Me.PictureBox16)
        Me.Panel_Fotos.Controls.Add(Me.PictureBox0)
        Me.Panel_Fotos.Controls.Add(Me.Label_Pagina10)
        Me.Panel_Fotos.Controls.Add(Me.Label_Pagina9)
        Me.Panel_Fotos.Controls.Add(Me.Label_Pagina8)
        Me.Panel_Fotos.Controls.Add(Me.Label_Pagina7)
        Me.Panel_Fotos.Controls.Add(Me.Label_Pagina6)
        Me.Panel_Fotos.Controls.Add(Me.Label_Pagina5)
        Me.Panel_Fotos.Controls.Add(Me.Label_Pagina4)
        Me.Panel_Fotos.Controls.Add(Me.Label_Pagina3)
        Me.Panel_Fotos.Controls.Add(Me.Label_Pagina2)
        Me.Panel_Fotos.Controls.Add(Me.Label_Pagina1)
        Me.Panel_Fotos.Controls.Add(Me.Label_Pagina0)
        Me.Panel_Fotos.Controls.Add(Me.SimpleButton_EscanearFoto)
        Me.Panel_Fotos.Controls.Add(Me.SimpleButton_EliminarTodas)
        Me.Panel_Fotos.Controls.Add(Me.SimpleButton_DescargarTodas)
        Me.Panel_Fotos.Controls.Add(Me.SimpleButton_AbreFoto)
        Me.Panel_Fotos.Controls.Add(Me.Label_SubirFoto)
        Me.Panel_Fotos.Controls.Add(Me.ListView1_Foto)
        Me.Panel_Fotos.Controls.Add(Me.ProgressBar_SubeFoto)
        Me.Panel_Fotos.Controls.Add(Me.SimpleButton_EliminaFoto)
        Me.Panel_Fotos.Controls.Add(Me.SimpleButton_SubirFoto)
        Me.Panel_Fotos.Controls.Add(Me.PictureBox9)
        Me.Panel_Fotos.Controls.Add(Me.PictureBox8)
        Me.Panel_Fotos.Controls.Add(Me.PictureBox7)
        Me.Panel_Fotos.Controls.Add(Me.PictureBox6)
        Me.Panel_Fotos.Controls.Add(Me.PictureBox5)
        Me.Panel_Fotos.Controls.Add(Me.PictureBox4)
        Me.Panel_Fotos.Controls.Add(Me.PictureBox3)
        Me.Panel_Fotos.Controls.Add(Me.PictureBox2)
        Me.Panel_Fotos.Controls.Add(Me.PictureBox1)
        Me.Panel_Fotos.Location = New System.Drawing.Point(847, 474)
        Me.Panel_Fotos.Name = "Panel_Fotos"
        Me.Panel_Fotos.Size = New System.Drawing.Size(580, 389)
        Me.Panel_Fotos.TabIndex = 43
        '
        'PictureBox16
        '
        Me.PictureBox16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox16.Image = CType(resources.GetObject("PictureBox16.Image"), System.Drawing.Image)
        Me.PictureBox16.Location = New System.Drawing.Point(460, 6)
        Me.PictureBox16.Name = "PictureBox16"
        Me.PictureBox16.Size = New System.Drawing.Size(98, 139)
        Me.PictureBox16.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox16.TabIndex = 157
        Me.PictureBox16.TabStop = False
        '
        'PictureBox0
        '
        Me.PictureBox0.Image = CType(resources.GetObject("PictureBox0.Image"), System.Drawing.Image)
        Me.PictureBox0.Location = New System.Drawing.Point(481, 477)
        Me.PictureBox0.Name = "PictureBox0"
        Me.PictureBox0.Size = New System.Drawing.Size(149, 112)
        Me.PictureBox0.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox0.TabIndex = 156
        Me.PictureBox0.TabStop = False
        Me.PictureBox0.Visible = False
        '
        'Label_Pagina10
        '
        Me.Label_Pagina10.AutoSize = True
        Me.Label_Pagina10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Pagina10.ForeColor = System.Drawing.Color.Blue
        Me.Label_Pagina10.Location = New System.Drawing.Point(515, 371)
        Me.Label_Pagina10.Name = "Label_Pagina10"
        Me.Label_Pagina10.Size = New System.Drawing.Size(19, 13)
        Me.Label_Pagina10.TabIndex = 155
        Me.Label_Pagina10.Text = "10"
        Me.Label_Pagina10.Visible = False
        '
        'Label_Pagina9
        '
        Me.Label_Pagina9.AutoSize = True
        Me.Label_Pagina9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Pagina9.ForeColor = System.Drawing.Color.Blue
        Me.Label_Pagina9.Location = New System.Drawing.Point(497, 372)
        Me.Label_Pagina9.Name = "Label_Pagina9"
        Me.Label_Pagina9.Size = New System.Drawing.Size(13, 13)
        Me.Label_Pagina9.TabIndex = 154
        Me.Label_Pagina9.Text = "9"
        Me.Label_Pagina9.Visible = False
        '
        'Label_Pagina8
        '
        Me.Label_Pagina8.AutoSize = True
        Me.Label_Pagina8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Pagina8.ForeColor = System.Drawing.Color.Blue
        Me.Label_Pagina8.Location = New System.Drawing.Point(554, 357)
        Me.Label_Pagina8.Name = "Label_Pagina8"
        Me.Label_Pagina8.Size = New System.Drawing.Size(13, 13)
        Me.Label_Pagina8.TabIndex = 153
        Me.Label_Pagina8.Text = "8"
        Me.Label_Pagina8.Visible = False
        '
        'Label_Pagina7
        '
        Me.Label_Pagina7.AutoSize = True
        Me.Label_Pagina7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Pagina7.ForeColor = System.Drawing.Color.Blue
        Me.Label_Pagina7.Location = New System.Drawing.Point(535, 357)
        Me.Label_Pagina7.Name = "Label_Pagina7"
        Me.Label_Pagina7.Size = New System.Drawing.Size(13, 13)
        Me.Label_Pagina7.TabIndex = 152
        Me.Label_Pagina7.Text = "7"
        Me.Label_Pagina7.Visible = False
        '
        'Label_Pagina6
        '
        Me.Label_Pagina6.AutoSize = True
        Me.Label_Pagina6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Pagina6.ForeColor = System.Drawing.Color.Blue
        Me.Label_Pagina6.Location = New System.Drawing.Point(515, 357)
        Me.Label_Pagina6.Name = "Label_Pagina6"
        Me.Label_Pagina6.Size = New System.Drawing.Size(13, 13)
        Me.Label_Pagina6.TabIndex = 151
        Me.Label_Pagina6.Text = "6"
        Me.Label_Pagina6.Visible = False
        '
        'Label_Pagina5
        '
        Me.Label_Pagina5.AutoSize = True
        Me.Label_Pagina5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Pagina5.ForeColor = System.Drawing.Color.Blue
        Me.Label_Pagina5.Location = New System.Drawing.Point(496, 357)
        Me.Label_Pagina5.Name = "Label_Pagina5"
        Me.Label_Pagina5.Size = New System.Drawing.Size(13, 13)
        Me.Label_Pagina5.TabIndex = 150
        Me.Label_Pagina5.Text = "5"
        Me.Label_Pagina5.Visible = False
        '
        'Label_Pagina4
        '
        Me.Label_Pagina4.AutoSize = True
        Me.Label_Pagina4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Pagina4.ForeColor = System.Drawing.Color.Blue
        Me.Label_Pagina4.Location = New System.Drawing.Point(554, 340)
        Me.Label_Pagina4.Name = "Label_Pagina4"
        Me.Label_Pagina4.Size = New System.Drawing.Size(13, 13)
        Me.Label_Pagina4.TabIndex = 149
        Me.Label_Pagina4.Text = "4"
        Me.Label_Pagina4.Visible = False
        '
        'Label_Pagina3
        '
        Me.Label_Pagina3.AutoSize = True
        Me.Label_Pagina3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Pagina3.ForeColor = System.Drawing.Color.Blue
        Me.Label_Pagina3.Location = New System.Drawing.Point(535, 340)
        Me.Label_Pagina3.Name = "Label_Pagina3"
        Me.Label_Pagina3.Size = New System.Drawing.Size(13, 13)
        Me.Label_Pagina3.TabIndex = 148
        Me.Label_Pagina3.Text = "3"
        Me.Label_Pagina3.Visible = False
        '
        'Label_Pagina2
        '
        Me.Label_Pagina2.AutoSize = True
        Me.Label_Pagina2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Pagina2.ForeColor = System.Drawing.Color.Blue
        Me.Label_Pagina2.Location = New System.Drawing.Point(516, 340)
        Me.Label_Pagina2.Name = "Label_Pagina2"
        Me.Label_Pagina2.Size = New System.Drawing.Size(13, 13)
        Me.Label_Pagina2.TabIndex = 147
        Me.Label_Pagina2.Text = "2"
        Me.Label_Pagina2.Visible = False
        '
        'Label_Pagina1
        '
        Me.Label_Pagina1.AutoSize = True
        Me.Label_Pagina1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Pagina1.ForeColor = System.Drawing.Color.Blue
        Me.Label_Pagina1.Location = New System.Drawing.Point(496, 340)
        Me.Label_Pagina1.Name = "Label_Pagina1"
        Me.Label_Pagina1.Size = New System.Drawing.Size(14, 13)
        Me.Label_Pagina1.TabIndex = 146
        Me.Label_Pagina1.Text = "1"
        Me.Label_Pagina1.Visible = False
        '
        'Label_Pagina0
        '
        Me.Label_Pagina0.AutoSize = True
        Me.Label_Pagina0.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Pagina0.ForeColor = System.Drawing.Color.Blue
        Me.Label_Pagina0.Location = New System.Drawing.Point(447, 340)
        Me.Label_Pagina0.Name = "Label_Pagina0"
        Me.Label_Pagina0.Size = New System.Drawing.Size(50, 13)
        Me.Label_Pagina0.TabIndex = 145
        Me.Label_Pagina0.Text = "Página "
        Me.Label_Pagina0.Visible = False
        '
        'SimpleButton_EscanearFoto
        '
        Me.SimpleButton_EscanearFoto.Appearance.BackColor = System.Drawing.Color.Black
        Me.SimpleButton_EscanearFoto.Appearance.BackColor2 = System.Drawing.Color.Gainsboro
        Me.SimpleButton_EscanearFoto.Appearance.ForeColor = System.Drawing.Color.White
        Me.SimpleButton_EscanearFoto.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.SimpleButton_EscanearFoto.Appearance.Options.UseBackColor = True
        Me.SimpleButton_EscanearFoto.Appearance.Options.UseForeColor = True
        Me.SimpleButton_EscanearFoto.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.SimpleButton_EscanearFoto.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SimpleButton_EscanearFoto.Location = New System.Drawing.Point(298, 366)
        Me.SimpleButton_EscanearFoto.Name = "SimpleButton_EscanearFoto"
        Me.SimpleButton_EscanearFoto.Size = New System.Drawing.Size(132, 18)
        Me.SimpleButton_EscanearFoto.TabIndex = 144
        Me.SimpleButton_EscanearFoto.Text = "Escanear Foto"
        '
        'SimpleButton_EliminarTodas
        '
        Me.SimpleButton_EliminarTodas.Appearance.BackColor = System.Drawing.Color.Black
        Me.SimpleButton_EliminarTodas.Appearance.BackColor2 = System.Drawing.Color.Gainsboro
        Me.SimpleButton_EliminarTodas.Appearance.ForeColor = System.Drawing.Color.White
        Me.SimpleButton_EliminarTodas.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.SimpleButton_EliminarTodas.Appearance.Options.UseBackColor = True
        Me.SimpleButton_EliminarTodas.Appearance.Options.UseForeColor = True
        Me.SimpleButton_EliminarTodas.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.SimpleButton_EliminarTodas.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SimpleButton_EliminarTodas.Location = New System.Drawing.Point(148, 367)
        Me.SimpleButton_EliminarTodas.Name = "SimpleButton_EliminarTodas"
        Me.SimpleButton_EliminarTodas.Size = New System.Drawing.Size(144, 18)
        Me.SimpleButton_EliminarTodas.TabIndex = 143
        Me.SimpleButton_EliminarTodas.Text = "Eliminar Todas las Fotos"
        '
        'SimpleButton_DescargarTodas
        '
        Me.SimpleButton_DescargarTodas.Appearance.BackColor = System.Drawing.Color.Black
        Me.SimpleButton_DescargarTodas.Appearance.BackColor2 = System.Drawing.Color.Gainsboro
        Me.SimpleButton_DescargarTodas.Appearance.ForeColor = System.Drawing.Color.White
        Me.SimpleButton_DescargarTodas.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.SimpleButton_DescargarTodas.Appearance.Options.UseBackColor = True
        Me.SimpleButton_DescargarTodas.Appearance.Options.UseForeColor = True
        Me.SimpleButton_DescargarTodas.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.SimpleButton_DescargarTodas.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SimpleButton_DescargarTodas.Location = New System.Drawing.Point(3, 367)
        Me.SimpleButton_DescargarTodas.Name = "SimpleButton_DescargarTodas"
        Me.SimpleButton_DescargarTodas.Size = New System.Drawing.Size(141, 18)
        Me.SimpleButton_DescargarTodas.TabIndex = 142
        Me.SimpleButton_DescargarTodas.Text = "Descargar Todas las Fotos"
        '
        'SimpleButton_AbreFoto
        '
        Me.SimpleButton_AbreFoto.Appearance.BackColor = System.Drawing.Color.Black
        Me.SimpleButton_AbreFoto.Appearance.BackColor2 = System.Drawing.Color.Gainsboro
        Me.SimpleButton_AbreFoto.Appearance.ForeColor = System.Drawing.Color.White
        Me.SimpleButton_AbreFoto.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.SimpleButton_AbreFoto.Appearance.Options.UseBackColor = True
        Me.SimpleButton_AbreFoto.Appearance.Options.UseForeColor = True
        Me.SimpleButton_AbreFoto.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.SimpleButton_AbreFoto.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SimpleButton_AbreFoto.Location = New System.Drawing.Point(3, 345)
        Me.SimpleButton_AbreFoto.Name = "SimpleButton_AbreFoto"
        Me.SimpleButton_AbreFoto.Size = New System.Drawing.Size(141, 18)
        Me.SimpleButton_AbreFoto.TabIndex = 141
        Me.SimpleButton_AbreFoto.Text = "Abrir Foto seleccionada"
        '
        'Label_SubirFoto
        '
        Me.Label_SubirFoto.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_SubirFoto.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_SubirFoto.Location = New System.Drawing.Point(10, 317)
        Me.Label_SubirFoto.Name = "Label_SubirFoto"
        Me.Label_SubirFoto.Size = New System.Drawing.Size(420, 14)
        Me.Label_SubirFoto.TabIndex = 140
        Me.Label_SubirFoto.Text = "88888888888888"
        '
        'ListView1_Foto
        '
        Me.ListView1_Foto.AllowDrop = True
        Me.ListView1_Foto.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.FechaOrden, Me.Documentos, Me.Fecha})
        Me.ListView1_Foto.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListView1_Foto.FullRowSelect = True
        Me.ListView1_Foto.Location = New System.Drawing.Point(512, 409)
        Me.ListView1_Foto.MultiSelect = False
        Me.ListView1_Foto.Name = "ListView1_Foto"
        Me.ListView1_Foto.Size = New System.Drawing.Size(471, 106)
        Me.ListView1_Foto.TabIndex = 139
    End Sub

End Class
