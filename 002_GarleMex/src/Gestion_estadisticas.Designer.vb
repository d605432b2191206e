Partial Class Gestion_estadisticas
    Inherits System.Windows.Forms.Form

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim ChartArea5 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend5 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim resources As System.ComponentModel.ComponentResourceManager
        Dim Series5 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        resources = New System.ComponentModel.ComponentResourceManager(GetType(Gestion_estadisticas))
        Me.gridResumen = New System.Windows.Forms.DataGridView()
        Me.grafico = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.PictureBox_estadistica_fecha = New System.Windows.Forms.PictureBox()
        Me.PictureBox_estadistica_inmueble = New System.Windows.Forms.PictureBox()
        Me.PictureBox_estadistica_operacion = New System.Windows.Forms.PictureBox()
        Me.Button_Ejecutar_Analisis = New DevExpress.XtraEditors.SimpleButton()
        Me.ComboBox_años = New System.Windows.Forms.ComboBox()
        Me.ComboBox_Meses = New System.Windows.Forms.ComboBox()
        Me.Label_meses = New System.Windows.Forms.Label()
        Me.ComboBox_tipo_Inmueble = New System.Windows.Forms.ComboBox()
        Me.Label_tipo_Inmueble = New System.Windows.Forms.Label()
        Me.ComboBox_tipo_de_Operacion = New System.Windows.Forms.ComboBox()
        Me.Label_tipo_operacion = New System.Windows.Forms.Label()
        Me.Combo_Tipo_Estadistica = New System.Windows.Forms.ComboBox()
        Me.Label_tipo_estadistica = New System.Windows.Forms.Label()
        Me.Label_datos_resumen = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument()
        Me.Picture_LogoCliente = New System.Windows.Forms.PictureBox()
        Me.Picture_logoLamb = New System.Windows.Forms.PictureBox()
        Me.Button_VerInforme = New DevExpress.XtraEditors.SimpleButton()
        Me.Button_ImpGrafico = New DevExpress.XtraEditors.SimpleButton()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        CType(Me.gridResumen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grafico, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.PictureBox_estadistica_fecha, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox_estadistica_inmueble, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox_estadistica_operacion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picture_LogoCliente, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picture_logoLamb, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'gridResumen
        '
        Me.gridResumen.AllowUserToAddRows = False
        Me.gridResumen.AllowUserToDeleteRows = False
        Me.gridResumen.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.gridResumen.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.gridResumen.Location = New System.Drawing.Point(26, 295)
        Me.gridResumen.Name = "gridResumen"
        Me.gridResumen.ReadOnly = True
        Me.gridResumen.Size = New System.Drawing.Size(330, 305)
        Me.gridResumen.TabIndex = 22
        '
        'grafico
        '
        Me.grafico.BackColor = System.Drawing.Color.Empty
        Me.grafico.BackSecondaryColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.grafico.BorderlineColor = System.Drawing.Color.Black
        Me.grafico.BorderlineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Solid
        ChartArea5.Area3DStyle.Enable3D = True
        ChartArea5.Name = "ChartArea1"
        Me.grafico.ChartAreas.Add(ChartArea5)
        Legend5.IsTextAutoFit = False
        Legend5.Name = "Legend1"
        Legend5.TitleAlignment = System.Drawing.StringAlignment.Near
        Me.grafico.Legends.Add(Legend5)
        Me.grafico.Location = New System.Drawing.Point(374, 295)
        Me.grafico.Name = "grafico"
        Series5.ChartArea = "ChartArea1"
        Series5.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Pie
        Series5.Legend = "Legend1"
        Series5.Name = "Series1"
        Series5.SmartLabelStyle.AllowOutsidePlotArea = System.Windows.Forms.DataVisualization.Charting.LabelOutsidePlotAreaStyle.No
        Series5.SmartLabelStyle.Enabled = False
        Me.grafico.Series.Add(Series5)
        Me.grafico.Size = New System.Drawing.Size(361, 304)
        Me.grafico.TabIndex = 24
        '
        'GroupBox1
        '
        Me.GroupBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.GroupBox1.Controls.Add(Me.PictureBox_estadistica_fecha)
        Me.GroupBox1.Controls.Add(Me.PictureBox_estadistica_inmueble)
        Me.GroupBox1.Controls.Add(Me.PictureBox_estadistica_operacion)
        Me.GroupBox1.Controls.Add(Me.Button_Ejecutar_Analisis)
        Me.GroupBox1.Controls.Add(Me.ComboBox_años)
        Me.GroupBox1.Controls.Add(Me.ComboBox_Meses)
        Me.GroupBox1.Controls.Add(Me.Label_meses)
        Me.GroupBox1.Controls.Add(Me.ComboBox_tipo_Inmueble)
        Me.GroupBox1.Controls.Add(Me.Label_tipo_Inmueble)
        Me.GroupBox1.Controls.Add(Me.ComboBox_tipo_de_Operacion)
        Me.GroupBox1.Controls.Add(Me.Label_tipo_operacion)
        Me.GroupBox1.Controls.Add(Me.Combo_Tipo_Estadistica)
        Me.GroupBox1.Controls.Add(Me.Label_tipo_estadistica)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.GroupBox1.Location = New System.Drawing.Point(12, 96)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(706, 147)
        Me.GroupBox1.TabIndex = 25
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Configuración de Estadística"
        '
        'PictureBox_estadistica_fecha
        '
        Me.PictureBox_estadistica_fecha.BackgroundImage = Global.GarleMex.My.Resources.Resources.Agenda_25
        Me.PictureBox_estadistica_fecha.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox_estadistica_fecha.Location = New System.Drawing.Point(332, 110)
        Me.PictureBox_estadistica_fecha.Name = "PictureBox_estadistica_fecha"
        Me.PictureBox_estadistica_fecha.Size = New System.Drawing.Size(25, 25)
        Me.PictureBox_estadistica_fecha.TabIndex = 155
        Me.PictureBox_estadistica_fecha.TabStop = False
        '
        'PictureBox_estadistica_inmueble
        '
        Me.PictureBox_estadistica_inmueble.BackgroundImage = Global.GarleMex.My.Resources.Resources.casa
        Me.PictureBox_estadistica_inmueble.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox_estadistica_inmueble.Location = New System.Drawing.Point(332, 83)
        Me.PictureBox_estadistica_inmueble.Name = "PictureBox_estadistica_inmueble"
        Me.PictureBox_estadistica_inmueble.Size = New System.Drawing.Size(25, 25)
        Me.PictureBox_estadistica_inmueble.TabIndex = 154
        Me.PictureBox_estadistica_inmueble.TabStop = False
        '
        'PictureBox_estadistica_operacion
        '
        Me.PictureBox_estadistica_operacion.BackgroundImage = Global.GarleMex.My.Resources.Resources.trato
        Me.PictureBox_estadistica_operacion.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox_estadistica_operacion.Location = New System.Drawing.Point(332, 56)
        Me.PictureBox_estadistica_operacion.Name = "PictureBox_estadistica_operacion"
        Me.PictureBox_estadistica_operacion.Size = New System.Drawing.Size(25, 25)
        Me.PictureBox_estadistica_operacion.TabIndex = 153
        Me.PictureBox_estadistica_operacion.TabStop = False
        '
        'Button_Ejecutar_Analisis
        '
        Me.Button_Ejecutar_Analisis.Appearance.BackColor = System.Drawing.Color.Black
        Me.Button_Ejecutar_Analisis.Appearance.BackColor2 = System.Drawing.Color.Gainsboro
        Me.Button_Ejecutar_Analisis.Appearance.ForeColor = System.Drawing.Color.White
        Me.Button_Ejecutar_Analisis.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.Button_Ejecutar_Analisis.Appearance.Options.UseBackColor = True
        Me.Button_Ejecutar_Analisis.Appearance.Options.UseForeColor = True
        Me.Button_Ejecutar_Analisis.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.Button_Ejecutar_Analisis.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_Ejecutar_Analisis.Location = New System.Drawing.Point(397, 114)
        Me.Button_Ejecutar_Analisis.Name = "Button_Ejecutar_Analisis"
        Me.Button_Ejecutar_Analisis.Size = New System.Drawing.Size(159, 21)
        Me.Button_Ejecutar_Analisis.TabIndex = 152
        Me.Button_Ejecutar_Analisis.Text = "Ejecutar Análisis"
        '
        'ComboBox_años
        '
        Me.ComboBox_años.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ComboBox_años.FormattingEnabled = True
        Me.ComboBox_años.Location = New System.Drawing.Point(247, 110)
        Me.ComboBox_años.Name = "ComboBox_años"
        Me.ComboBox_años.Size = New System.Drawing.Size(79, 21)
        Me.ComboBox_años.TabIndex = 150
        '
        'ComboBox_Meses
        '
        Me.ComboBox_Meses.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ComboBox_Meses.FormattingEnabled = True
        Me.ComboBox_Meses.Location = New System.Drawing.Point(141, 110)
        Me.ComboBox_Meses.Name = "ComboBox_Meses"
        Me.ComboBox_Meses.Size = New System.Drawing.Size(100, 21)
        Me.ComboBox_Meses.TabIndex = 149
        '
        'Label_meses
        '
        Me.Label_meses.AutoSize = True
        Me.Label_meses.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_meses.ForeColor = System.Drawing.Color.Black
        Me.Label_meses.Location = New System.Drawing.Point(88, 113)
        Me.Label_meses.Name = "Label_meses"
        Me.Label_meses.Size = New System.Drawing.Size(47, 13)
        Me.Label_meses.TabIndex = 148
        Me.Label_meses.Text = "Meses:"
        '
        'ComboBox_tipo_Inmueble
        '
        Me.ComboBox_tipo_Inmueble.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ComboBox_tipo_Inmueble.FormattingEnabled = True
        Me.ComboBox_tipo_Inmueble.Location = New System.Drawing.Point(141, 83)
        Me.ComboBox_tipo_Inmueble.Name = "ComboBox_tipo_Inmueble"
        Me.ComboBox_tipo_Inmueble.Size = New System.Drawing.Size(185, 21)
        Me.ComboBox_tipo_Inmueble.TabIndex = 147
        '
        'Label_tipo_Inmueble
        '
        Me.Label_tipo_Inmueble.AutoSize = True
        Me.Label_tipo_Inmueble.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_tipo_Inmueble.ForeColor = System.Drawing.Color.Black
        Me.Label_tipo_Inmueble.Location = New System.Drawing.Point(26, 86)
        Me.Label_tipo_Inmueble.Name = "Label_tipo_Inmueble"
        Me.Label_tipo_Inmueble.Size = New System.Drawing.Size(109, 13)
        Me.Label_tipo_Inmueble.TabIndex = 146
        Me.Label_tipo_Inmueble.Text = "Tipo de Inmueble:"
        '
        'ComboBox_tipo_de_Operacion
        '
        Me.ComboBox_tipo_de_Operacion.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ComboBox_tipo_de_Operacion.FormattingEnabled = True
        Me.ComboBox_tipo_de_Operacion.Location = New System.Drawing.Point(141, 56)
        Me.ComboBox_tipo_de_Operacion.Name = "ComboBox_tipo_de_Operacion"
        Me.ComboBox_tipo_de_Operacion.Size = New System.Drawing.Size(185, 21)
        Me.ComboBox_tipo_de_Operacion.TabIndex = 145
        '
        'Label_tipo_operacion
        '
        Me.Label_tipo_operacion.AutoSize = True
        Me.Label_tipo_operacion.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_tipo_operacion.ForeColor = System.Drawing.Color.Black
        Me.Label_tipo_operacion.Location = New System.Drawing.Point(21, 59)
        Me.Label_tipo_operacion.Name = "Label_tipo_operacion"
        Me.Label_tipo_operacion.Size = New System.Drawing.Size(114, 13)
        Me.Label_tipo_operacion.TabIndex = 144
        Me.Label_tipo_operacion.Text = "Tipo de operación:"
        '
        'Combo_Tipo_Estadistica
        '
        Me.Combo_Tipo_Estadistica.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Combo_Tipo_Estadistica.FormattingEnabled = True
        Me.Combo_Tipo_Estadistica.Location = New System.Drawing.Point(141, 29)
        Me.Combo_Tipo_Estadistica.Name = "Combo_Tipo_Estadistica"
        Me.Combo_Tipo_Estadistica.Size = New System.Drawing.Size(185, 21)
        Me.Combo_Tipo_Estadistica.TabIndex = 143
        '
        'Label_tipo_estadistica
        '
        Me.Label_tipo_estadistica.AutoSize = True
        Me.Label_tipo_estadistica.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_tipo_estadistica.ForeColor = System.Drawing.Color.Black
        Me.Label_tipo_estadistica.Location = New System.Drawing.Point(14, 32)
        Me.Label_tipo_estadistica.Name = "Label_tipo_estadistica"
        Me.Label_tipo_estadistica.Size = New System.Drawing.Size(121, 13)
        Me.Label_tipo_estadistica.TabIndex = 142
        Me.Label_tipo_estadistica.Text = "Tipo de estadística:"
        '
        'Label_datos_resumen
        '
        Me.Label_datos_resumen.AutoSize = True
        Me.Label_datos_resumen.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_datos_resumen.ForeColor = System.Drawing.Color.Black
        Me.Label_datos_resumen.Location = New System.Drawing.Point(33, 279)
        Me.Label_datos_resumen.Name = "Label_datos_resumen"
        Me.Label_datos_resumen.Size = New System.Drawing.Size(116, 13)
        Me.Label_datos_resumen.TabIndex = 151
        Me.Label_datos_resumen.Text = "Resumen de datos:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(387, 279)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(52, 13)
        Me.Label1.TabIndex = 152
        Me.Label1.Text = "Gráfica:"
        '
        'Picture_LogoCliente
        '
        Me.Picture_LogoCliente.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Picture_LogoCliente.Image = CType(resources.GetObject("Picture_LogoCliente.Image"), System.Drawing.Image)
        Me.Picture_LogoCliente.Location = New System.Drawing.Point(12, 12)
        Me.Picture_LogoCliente.Name = "Picture_LogoCliente"
        Me.Picture_LogoCliente.Size = New System.Drawing.Size(120, 61)
        Me.Picture_LogoCliente.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Picture_LogoCliente.TabIndex = 19
        Me.Picture_LogoCliente.TabStop = False
        '
        'Picture_logoLamb
        '
        Me.Picture_logoLamb.Image = Global.GarleMex.My.Resources.Resources.Logo_CiontrolWebColor
        Me.Picture_logoLamb.Location = New System.Drawing.Point(615, 14)
        Me.Picture_logoLamb.Name = "Picture_logoLamb"
        Me.Picture_logoLamb.Size = New System.Drawing.Size(120, 56)
        Me.Picture_logoLamb.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Picture_logoLamb.TabIndex = 20
        Me.Picture_logoLamb.TabStop = False
        '
        'Button_VerInforme
        '
        Me.Button_VerInforme.Appearance.BackColor = System.Drawing.Color.Black
        Me.Button_VerInforme.Appearance.BackColor2 = System.Drawing.Color.Gainsboro
        Me.Button_VerInforme.Appearance.ForeColor = System.Drawing.Color.White
        Me.Button_VerInforme.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.Button_VerInforme.Appearance.Options.UseBackColor = True
        Me.Button_VerInforme.Appearance.Options.UseForeColor = True
        Me.Button_VerInforme.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.Button_VerInforme.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_VerInforme.Location = New System.Drawing.Point(573, 629)
        Me.Button_VerInforme.Name = "Button_VerInforme"
        Me.Button_VerInforme.Size = New System.Drawing.Size(159, 21)
        Me.Button_VerInforme.TabIndex = 153
        Me.Button_VerInforme.Text = "Ver Informe"
        '
        'Button_ImpGrafico
        '
        Me.Button_ImpGrafico.Appearance.BackColor = System.Drawing.Color.Black
        Me.Button_ImpGrafico.Appearance.BackColor2 = System.Drawing.Color.Gainsboro
        Me.Button_ImpGrafico.Appearance.ForeColor = System.Drawing.Color.White
        Me.Button_ImpGrafico.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.Button_ImpGrafico.Appearance.Options.UseBackColor = True
        Me.Button_ImpGrafico.Appearance.Options.UseForeColor = True
        Me.Button_ImpGrafico.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.Button_ImpGrafico.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_ImpGrafico.Location = New System.Drawing.Point(573, 656)
        Me.Button_ImpGrafico.Name = "Button_ImpGrafico"
        Me.Button_ImpGrafico.Size = New System.Drawing.Size(159, 21)
        Me.Button_ImpGrafico.TabIndex = 154
        Me.Button_ImpGrafico.Text = "Imprimir Gráfico"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(296, 1)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(132, 100)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 155
        Me.PictureBox1.TabStop = False
        '
        'Gestion_estadisticas
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(744, 691)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Button_ImpGrafico)
        Me.Controls.Add(Me.Button_VerInforme)
        Me.Controls.Add(Me.Picture_LogoCliente)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label_datos_resumen)
        Me.Controls.Add(Me.Picture_logoLamb)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.grafico)
        Me.Controls.Add(Me.gridResumen)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(760, 729)
        Me.MinimumSize = New System.Drawing.Size(760, 729)
        Me.Name = "Gestion_estadisticas"
        Me.Text = "Estadísticas."
        CType(Me.gridResumen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grafico, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.PictureBox_estadistica_fecha, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_estadistica_inmueble, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_estadistica_operacion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Picture_LogoCliente, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Picture_logoLamb, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Picture_logoLamb As System.Windows.Forms.PictureBox
    Friend WithEvents Picture_LogoCliente As System.Windows.Forms.PictureBox
    Friend WithEvents gridResumen As System.Windows.Forms.DataGridView
    Friend WithEvents grafico As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBox_tipo_de_Operacion As System.Windows.Forms.ComboBox
    Friend WithEvents Label_tipo_operacion As System.Windows.Forms.Label
End Class
