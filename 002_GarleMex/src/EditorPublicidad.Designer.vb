Partial Class EditorPublicidad
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(EditorPublicidad))
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.Label_Caracteristicas_Metros_Totales = New System.Windows.Forms.Label
        Me.PanelHerramientas = New System.Windows.Forms.Panel
        Me.Label_Alquiler_Importe_General = New System.Windows.Forms.Label
        Me.Label_Ventas_Precio_Venta = New System.Windows.Forms.Label
        Me.Label_SituacionInmueble_Zona = New System.Windows.Forms.Label
        Me.Label_SituacionInmueble_Provincia = New System.Windows.Forms.Label
        Me.Label_SituacionInmueble_Localidad = New System.Windows.Forms.Label
        Me.Label_SituacionInmueble_Letra = New System.Windows.Forms.Label
        Me.Label_SituacionInmueble_Planta = New System.Windows.Forms.Label
        Me.Label_SituacionInmueble_Portal = New System.Windows.Forms.Label
        Me.Label_SituacionInmueble_Numero = New System.Windows.Forms.Label
        Me.Label_SituacionInmueble_Calle = New System.Windows.Forms.Label
        Me.Label_FOLLETO_Explicacion_General = New System.Windows.Forms.Label
        Me.Label_FOLLETO_Titulo_Explicacion_General = New System.Windows.Forms.Label
        Me.Label1_Caracteristicas_Calificacion_Energetica = New System.Windows.Forms.Label
        Me.Label_Caracteristicas_Numero_Ascensores = New System.Windows.Forms.Label
        Me.Label_Caracteristicas_Numero_Trasteros = New System.Windows.Forms.Label
        Me.Label_Caracteristicas_Numero_Aseos = New System.Windows.Forms.Label
        Me.Label_Caracteristicas_Numero_Baños = New System.Windows.Forms.Label
        Me.Label_Caracteristicas_Numero_Garajes = New System.Windows.Forms.Label
        Me.Label_Caracteristicas_Numero_Dormitorios = New System.Windows.Forms.Label
        Me.Label_Caracteristicas_Metros_Costruidos = New System.Windows.Forms.Label
        Me.Label_Caracteristicas_Metros_Utiles = New System.Windows.Forms.Label
        Me.Label_Campos = New System.Windows.Forms.Label
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.SimpleButton_Estilo = New DevExpress.XtraEditors.SimpleButton
        Me.Button_CerrarBusqueda = New DevExpress.XtraEditors.SimpleButton
        Me.TextBox_Texto = New System.Windows.Forms.TextBox
        Me.Label_Texto = New System.Windows.Forms.Label
        Me.Label_Características = New System.Windows.Forms.Label
        Me.Picture_Impresora = New System.Windows.Forms.PictureBox
        Me.menu = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.SimpleButton_AnadirEtiqueta = New DevExpress.XtraEditors.SimpleButton
        Me.Label_AnadirEtiqueta = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.Button_ImportarInmueble = New DevExpress.XtraEditors.SimpleButton
        Me.Button_CargarModelo = New DevExpress.XtraEditors.SimpleButton
        Me.Button_GuardarModelo = New DevExpress.XtraEditors.SimpleButton
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelHerramientas.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.Picture_Impresora, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.Controls.Add(Me.PictureBox1)
        Me.Panel1.Location = New System.Drawing.Point(249, 12)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(681, 964)
        Me.Panel1.TabIndex = 0
        '
        'PictureBox1
        '
        Me.PictureBox1.BackgroundImage = My.Resources.Resources.Logo_Lorletor
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox1.Location = New System.Drawing.Point(147, 37)
        Me.PictureBox1.MaximumSize = New System.Drawing.Size(681, 1019)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(376, 295)
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'Label_Caracteristicas_Metros_Totales
        '
        Me.Label_Caracteristicas_Metros_Totales.AutoSize = True
        Me.Label_Caracteristicas_Metros_Totales.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Caracteristicas_Metros_Totales.Location = New System.Drawing.Point(9, 9)
        Me.Label_Caracteristicas_Metros_Totales.Name = "Label_Caracteristicas_Metros_Totales"
        Me.Label_Caracteristicas_Metros_Totales.Size = New System.Drawing.Size(94, 13)
        Me.Label_Caracteristicas_Metros_Totales.TabIndex = 2
        Me.Label_Caracteristicas_Metros_Totales.Text = "Metros_Totales"
        '
        'PanelHerramientas
        '
        Me.PanelHerramientas.BackColor = System.Drawing.Color.White
        Me.PanelHerramientas.Controls.Add(Me.Label_Alquiler_Importe_General)
        Me.PanelHerramientas.Controls.Add(Me.Label_Ventas_Precio_Venta)
        Me.PanelHerramientas.Controls.Add(Me.Label_SituacionInmueble_Zona)
        Me.PanelHerramientas.Controls.Add(Me.Label_SituacionInmueble_Provincia)
        Me.PanelHerramientas.Controls.Add(Me.Label_SituacionInmueble_Localidad)
        Me.PanelHerramientas.Controls.Add(Me.Label_SituacionInmueble_Letra)
        Me.PanelHerramientas.Controls.Add(Me.Label_SituacionInmueble_Planta)
        Me.PanelHerramientas.Controls.Add(Me.Label_SituacionInmueble_Portal)
        Me.PanelHerramientas.Controls.Add(Me.Label_SituacionInmueble_Numero)
        Me.PanelHerramientas.Controls.Add(Me.Label_SituacionInmueble_Calle)
        Me.PanelHerramientas.Controls.Add(Me.Label_FOLLETO_Explicacion_General)
        Me.PanelHerramientas.Controls.Add(Me.Label_FOLLETO_Titulo_Explicacion_General)
        Me.PanelHerramientas.Controls.Add(Me.Label1_Caracteristicas_Calificacion_Energetica)
        Me.PanelHerramientas.Controls.Add(Me.Label_Caracteristicas_Numero_Ascensores)
        Me.PanelHerramientas.Controls.Add(Me.Label_Caracteristicas_Numero_Trasteros)
        Me.PanelHerramientas.Controls.Add(Me.Label_Caracteristicas_Numero_Aseos)
        Me.PanelHerramientas.Controls.Add(Me.Label_Caracteristicas_Numero_Baños)
        Me.PanelHerramientas.Controls.Add(Me.Label_Caracteristicas_Numero_Garajes)
        Me.PanelHerramientas.Controls.Add(Me.Label_Caracteristicas_Numero_Dormitorios)
        Me.PanelHerramientas.Controls.Add(Me.Label_Caracteristicas_Metros_Costruidos)
        Me.PanelHerramientas.Controls.Add(Me.Label_Caracteristicas_Metros_Utiles)
        Me.PanelHerramientas.Controls.Add(Me.Label_Caracteristicas_Metros_Totales)
        Me.PanelHerramientas.Location = New System.Drawing.Point(12, 63)
        Me.PanelHerramientas.Name = "PanelHerramientas"
        Me.PanelHerramientas.Size = New System.Drawing.Size(221, 385)
        Me.PanelHerramientas.TabIndex = 3
        '
        'Label_Alquiler_Importe_General
        '
        Me.Label_Alquiler_Importe_General.AccessibleName = ""
        Me.Label_Alquiler_Importe_General.AutoSize = True
        Me.Label_Alquiler_Importe_General.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Alquiler_Importe_General.Location = New System.Drawing.Point(9, 364)
        Me.Label_Alquiler_Importe_General.Name = "Label_Alquiler_Importe_General"
        Me.Label_Alquiler_Importe_General.Size = New System.Drawing.Size(98, 13)
        Me.Label_Alquiler_Importe_General.TabIndex = 23
        Me.Label_Alquiler_Importe_General.Text = "Alquiler_Importe"
        '
        'Label_Ventas_Precio_Venta
        '
        Me.Label_Ventas_Precio_Venta.AccessibleName = ""
        Me.Label_Ventas_Precio_Venta.AutoSize = True
        Me.Label_Ventas_Precio_Venta.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Ventas_Precio_Venta.Location = New System.Drawing.Point(9, 348)
        Me.Label_Ventas_Precio_Venta.Name = "Label_Ventas_Precio_Venta"
        Me.Label_Ventas_Precio_Venta.Size = New System.Drawing.Size(83, 13)
        Me.Label_Ventas_Precio_Venta.TabIndex = 22
        Me.Label_Ventas_Precio_Venta.Text = "Precio_Venta"
        '
        'Label_SituacionInmueble_Zona
        '
        Me.Label_SituacionInmueble_Zona.AccessibleName = ""
        Me.Label_SituacionInmueble_Zona.AutoSize = True
        Me.Label_SituacionInmueble_Zona.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_SituacionInmueble_Zona.Location = New System.Drawing.Point(9, 332)
        Me.Label_SituacionInmueble_Zona.Name = "Label_SituacionInmueble_Zona"
        Me.Label_SituacionInmueble_Zona.Size = New System.Drawing.Size(36, 13)
        Me.Label_SituacionInmueble_Zona.TabIndex = 21
        Me.Label_SituacionInmueble_Zona.Text = "Zona"
        '
        'Label_SituacionInmueble_Provincia
        '
        Me.Label_SituacionInmueble_Provincia.AccessibleName = ""
        Me.Label_SituacionInmueble_Provincia.AutoSize = True
        Me.Label_SituacionInmueble_Provincia.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_SituacionInmueble_Provincia.Location = New System.Drawing.Point(9, 316)
        Me.Label_SituacionInmueble_Provincia.Name = "Label_SituacionInmueble_Provincia"
        Me.Label_SituacionInmueble_Provincia.Size = New System.Drawing.Size(60, 13)
        Me.Label_SituacionInmueble_Provincia.TabIndex = 20
        Me.Label_SituacionInmueble_Provincia.Text = "Provincia"
        '
        'Label_SituacionInmueble_Localidad
        '
        Me.Label_SituacionInmueble_Localidad.AccessibleName = ""
        Me.Label_SituacionInmueble_Localidad.AutoSize = True
        Me.Label_SituacionInmueble_Localidad.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_SituacionInmueble_Localidad.Location = New System.Drawing.Point(9, 300)
        Me.Label_SituacionInmueble_Localidad.Name = "Label_SituacionInmueble_Localidad"
        Me.Label_SituacionInmueble_Localidad.Size = New System.Drawing.Size(62, 13)
        Me.Label_SituacionInmueble_Localidad.TabIndex = 19
        Me.Label_SituacionInmueble_Localidad.Text = "Localidad"
        '
        'Label_SituacionInmueble_Letra
        '
        Me.Label_SituacionInmueble_Letra.AccessibleName = ""
        Me.Label_SituacionInmueble_Letra.AutoSize = True
        Me.Label_SituacionInmueble_Letra.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_SituacionInmueble_Letra.Location = New System.Drawing.Point(9, 284)
        Me.Label_SituacionInmueble_Letra.Name = "Label_SituacionInmueble_Letra"
        Me.Label_SituacionInmueble_Letra.Size = New System.Drawing.Size(36, 13)
        Me.Label_SituacionInmueble_Letra.TabIndex = 18
        Me.Label_SituacionInmueble_Letra.Text = "Letra"
        '
        'Label_SituacionInmueble_Planta
        '
        Me.Label_SituacionInmueble_Planta.AccessibleName = ""
        Me.Label_SituacionInmueble_Planta.AutoSize = True
        Me.Label_SituacionInmueble_Planta.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_SituacionInmueble_Planta.Location = New System.Drawing.Point(9, 268)
        Me.Label_SituacionInmueble_Planta.Name = "Label_SituacionInmueble_Planta"
        Me.Label_SituacionInmueble_Planta.Size = New System.Drawing.Size(43, 13)
        Me.Label_SituacionInmueble_Planta.TabIndex = 17
        Me.Label_SituacionInmueble_Planta.Text = "Planta"
        '
        'Label_SituacionInmueble_Portal
        '
        Me.Label_SituacionInmueble_Portal.AccessibleName = ""
        Me.Label_SituacionInmueble_Portal.AutoSize = True
        Me.Label_SituacionInmueble_Portal.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_SituacionInmueble_Portal.Location = New System.Drawing.Point(9, 252)
        Me.Label_SituacionInmueble_Portal.Name = "Label_SituacionInmueble_Portal"
        Me.Label_SituacionInmueble_Portal.Size = New System.Drawing.Size(40, 13)
        Me.Label_SituacionInmueble_Portal.TabIndex = 16
        Me.Label_SituacionInmueble_Portal.Text = "Portal"
        '
        'Label_SituacionInmueble_Numero
        '
        Me.Label_SituacionInmueble_Numero.AccessibleName = ""
        Me.Label_SituacionInmueble_Numero.AutoSize = True
        Me.Label_SituacionInmueble_Numero.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_SituacionInmueble_Numero.Location = New System.Drawing.Point(9, 236)
        Me.Label_SituacionInmueble_Numero.Name = "Label_SituacionInmueble_Numero"
        Me.Label_SituacionInmueble_Numero.Size = New System.Drawing.Size(50, 13)
        Me.Label_SituacionInmueble_Numero.TabIndex = 15
        Me.Label_SituacionInmueble_Numero.Text = "Numero"
        '
        'Label_SituacionInmueble_Calle
        '
        Me.Label_SituacionInmueble_Calle.AccessibleName = ""
        Me.Label_SituacionInmueble_Calle.AutoSize = True
        Me.Label_SituacionInmueble_Calle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_SituacionInmueble_Calle.Location = New System.Drawing.Point(9, 220)
        Me.Label_SituacionInmueble_Calle.Name = "Label_SituacionInmueble_Calle"
        Me.Label_SituacionInmueble_Calle.Size = New System.Drawing.Size(35, 13)
        Me.Label_SituacionInmueble_Calle.TabIndex = 14
        Me.Label_SituacionInmueble_Calle.Text = "Calle"
        '
        'Label_FOLLETO_Explicacion_General
        '
        Me.Label_FOLLETO_Explicacion_General.AccessibleName = ""
        Me.Label_FOLLETO_Explicacion_General.AutoSize = True
        Me.Label_FOLLETO_Explicacion_General.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_FOLLETO_Explicacion_General.Location = New System.Drawing.Point(9, 202)
        Me.Label_FOLLETO_Explicacion_General.Name = "Label_FOLLETO_Explicacion_General"
        Me.Label_FOLLETO_Explicacion_General.Size = New System.Drawing.Size(123, 13)
        Me.Label_FOLLETO_Explicacion_General.TabIndex = 13
        Me.Label_FOLLETO_Explicacion_General.Text = "Explicacion_General"
        '
        'Label_FOLLETO_Titulo_Explicacion_General
        '
        Me.Label_FOLLETO_Titulo_Explicacion_General.AccessibleName = ""
        Me.Label_FOLLETO_Titulo_Explicacion_General.AutoSize = True
        Me.Label_FOLLETO_Titulo_Explicacion_General.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_FOLLETO_Titulo_Explicacion_General.Location = New System.Drawing.Point(9, 184)
        Me.Label_FOLLETO_Titulo_Explicacion_General.Name = "Label_FOLLETO_Titulo_Explicacion_General"
        Me.Label_FOLLETO_Titulo_Explicacion_General.Size = New System.Drawing.Size(162, 13)
        Me.Label_FOLLETO_Titulo_Explicacion_General.TabIndex = 12
        Me.Label_FOLLETO_Titulo_Explicacion_General.Text = "Titulo_Explicacion_General"
        '
        'Label1_Caracteristicas_Calificacion_Energetica
        '
        Me.Label1_Caracteristicas_Calificacion_Energetica.AccessibleName = ""
        Me.Label1_Caracteristicas_Calificacion_Energetica.AutoSize = True
        Me.Label1_Caracteristicas_Calificacion_Energetica.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1_Caracteristicas_Calificacion_Energetica.Location = New System.Drawing.Point(9, 166)
        Me.Label1_Caracteristicas_Calificacion_Energetica.Name = "Label1_Caracteristicas_Calificacion_Energetica"
        Me.Label1_Caracteristicas_Calificacion_Energetica.Size = New System.Drawing.Size(141, 13)
        Me.Label1_Caracteristicas_Calificacion_Energetica.TabIndex = 11
        Me.Label1_Caracteristicas_Calificacion_Energetica.Text = "Calificacion_Energetica"
        '
        'Label_Caracteristicas_Numero_Ascensores
        '
        Me.Label_Caracteristicas_Numero_Ascensores.AccessibleName = ""
        Me.Label_Caracteristicas_Numero_Ascensores.AutoSize = True
        Me.Label_Caracteristicas_Numero_Ascensores.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Caracteristicas_Numero_Ascensores.Location = New System.Drawing.Point(9, 148)
        Me.Label_Caracteristicas_Numero_Ascensores.Name = "Label_Caracteristicas_Numero_Ascensores"
        Me.Label_Caracteristicas_Numero_Ascensores.Size = New System.Drawing.Size(122, 13)
        Me.Label_Caracteristicas_Numero_Ascensores.TabIndex = 10
        Me.Label_Caracteristicas_Numero_Ascensores.Text = "Numero_Ascensores"
        '
        'Label_Caracteristicas_Numero_Trasteros
        '
        Me.Label_Caracteristicas_Numero_Trasteros.AccessibleName = ""
        Me.Label_Caracteristicas_Numero_Trasteros.AutoSize = True
        Me.Label_Caracteristicas_Numero_Trasteros.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Caracteristicas_Numero_Trasteros.Location = New System.Drawing.Point(9, 130)
        Me.Label_Caracteristicas_Numero_Trasteros.Name = "Label_Caracteristicas_Numero_Trasteros"
        Me.Label_Caracteristicas_Numero_Trasteros.Size = New System.Drawing.Size(110, 13)
        Me.Label_Caracteristicas_Numero_Trasteros.TabIndex = 9
        Me.Label_Caracteristicas_Numero_Trasteros.Text = "Numero_Trasteros"
        '
        'Label_Caracteristicas_Numero_Aseos
        '
        Me.Label_Caracteristicas_Numero_Aseos.AccessibleName = ""
        Me.Label_Caracteristicas_Numero_Aseos.AutoSize = True
        Me.Label_Caracteristicas_Numero_Aseos.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Caracteristicas_Numero_Aseos.Location = New System.Drawing.Point(9, 113)
        Me.Label_Caracteristicas_Numero_Aseos.Name = "Label_Caracteristicas_Numero_Aseos"
        Me.Label_Caracteristicas_Numero_Aseos.Size = New System.Drawing.Size(91, 13)
        Me.Label_Caracteristicas_Numero_Aseos.TabIndex = 8
        Me.Label_Caracteristicas_Numero_Aseos.Text = "Numero_Aseos"
        '
        'Label_Caracteristicas_Numero_Baños
        '
        Me.Label_Caracteristicas_Numero_Baños.AutoSize = True
        Me.Label_Caracteristicas_Numero_Baños.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Caracteristicas_Numero_Baños.Location = New System.Drawing.Point(9, 96)
        Me.Label_Caracteristicas_Numero_Baños.Name = "Label_Caracteristicas_Numero_Baños"
        Me.Label_Caracteristicas_Numero_Baños.Size = New System.Drawing.Size(92, 13)
        Me.Label_Caracteristicas_Numero_Baños.TabIndex = 7
        Me.Label_Caracteristicas_Numero_Baños.Text = "Numero_Baños"
        '
        'Label_Caracteristicas_Numero_Garajes
        '
        Me.Label_Caracteristicas_Numero_Garajes.AutoSize = True
        Me.Label_Caracteristicas_Numero_Garajes.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Caracteristicas_Numero_Garajes.Location = New System.Drawing.Point(9, 78)
        Me.Label_Caracteristicas_Numero_Garajes.Name = "Label_Caracteristicas_Numero_Garajes"
        Me.Label_Caracteristicas_Numero_Garajes.Size = New System.Drawing.Size(100, 13)
        Me.Label_Caracteristicas_Numero_Garajes.TabIndex = 6
        Me.Label_Caracteristicas_Numero_Garajes.Text = "Numero_Garajes"
        '
        'Label_Caracteristicas_Numero_Dormitorios
        '
        Me.Label_Caracteristicas_Numero_Dormitorios.AutoSize = True
        Me.Label_Caracteristicas_Numero_Dormitorios.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Caracteristicas_Numero_Dormitorios.Location = New System.Drawing.Point(9, 60)
        Me.Label_Caracteristicas_Numero_Dormitorios.Name = "Label_Caracteristicas_Numero_Dormitorios"
        Me.Label_Caracteristicas_Numero_Dormitorios.Size = New System.Drawing.Size(120, 13)
        Me.Label_Caracteristicas_Numero_Dormitorios.TabIndex = 5
        Me.Label_Caracteristicas_Numero_Dormitorios.Text = "Numero_Dormitorios"
        '
        'Label_Caracteristicas_Metros_Costruidos
        '
        Me.Label_Caracteristicas_Metros_Costruidos.AutoSize = True
        Me.Label_Caracteristicas_Metros_Costruidos.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Caracteristicas_Metros_Costruidos.Location = New System.Drawing.Point(9, 43)
        Me.Label_Caracteristicas_Metros_Costruidos.Name = "Label_Caracteristicas_Metros_Costruidos"
        Me.Label_Caracteristicas_Metros_Costruidos.Size = New System.Drawing.Size(111, 13)
        Me.Label_Caracteristicas_Metros_Costruidos.TabIndex = 4
        Me.Label_Caracteristicas_Metros_Costruidos.Text = "Metros_Costruidos"
        '
        'Label_Caracteristicas_Metros_Utiles
        '
        Me.Label_Caracteristicas_Metros_Utiles.AutoSize = True
        Me.Label_Caracteristicas_Metros_Utiles.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Caracteristicas_Metros_Utiles.Location = New System.Drawing.Point(9, 26)
        Me.Label_Caracteristicas_Metros_Utiles.Name = "Label_Caracteristicas_Metros_Utiles"
        Me.Label_Caracteristicas_Metros_Utiles.Size = New System.Drawing.Size(84, 13)
        Me.Label_Caracteristicas_Metros_Utiles.TabIndex = 3
        Me.Label_Caracteristicas_Metros_Utiles.Text = "Metros_Utiles"
        '
        'Label_Campos
        '
        Me.Label_Campos.AutoSize = True
        Me.Label_Campos.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Campos.ForeColor = System.Drawing.Color.Black
        Me.Label_Campos.Location = New System.Drawing.Point(21, 47)
        Me.Label_Campos.Name = "Label_Campos"
        Me.Label_Campos.Size = New System.Drawing.Size(128, 13)
        Me.Label_Campos.TabIndex = 53
        Me.Label_Campos.Text = "Campos de Inmueble:"
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.White
        Me.Panel2.Controls.Add(Me.SimpleButton_Estilo)
        Me.Panel2.Controls.Add(Me.Button_CerrarBusqueda)
        Me.Panel2.Controls.Add(Me.TextBox_Texto)
        Me.Panel2.Controls.Add(Me.Label_Texto)
        Me.Panel2.Location = New System.Drawing.Point(12, 553)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(221, 152)
        Me.Panel2.TabIndex = 1
        '
        'SimpleButton_Estilo
        '
        Me.SimpleButton_Estilo.Appearance.BackColor = System.Drawing.Color.Black
        Me.SimpleButton_Estilo.Appearance.BackColor2 = System.Drawing.Color.Gainsboro
        Me.SimpleButton_Estilo.Appearance.ForeColor = System.Drawing.Color.White
        Me.SimpleButton_Estilo.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.SimpleButton_Estilo.Appearance.Options.UseBackColor = True
        Me.SimpleButton_Estilo.Appearance.Options.UseForeColor = True
        Me.SimpleButton_Estilo.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.SimpleButton_Estilo.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SimpleButton_Estilo.Location = New System.Drawing.Point(12, 83)
        Me.SimpleButton_Estilo.Name = "SimpleButton_Estilo"
        Me.SimpleButton_Estilo.Size = New System.Drawing.Size(197, 18)
        Me.SimpleButton_Estilo.TabIndex = 64
        Me.SimpleButton_Estilo.Text = "Estilo"
        '
        'Button_CerrarBusqueda
        '
        Me.Button_CerrarBusqueda.Appearance.BackColor = System.Drawing.Color.Black
        Me.Button_CerrarBusqueda.Appearance.BackColor2 = System.Drawing.Color.Gainsboro
        Me.Button_CerrarBusqueda.Appearance.ForeColor = System.Drawing.Color.White
        Me.Button_CerrarBusqueda.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.Button_CerrarBusqueda.Appearance.Options.UseBackColor = True
        Me.Button_CerrarBusqueda.Appearance.Options.UseForeColor = True
        Me.Button_CerrarBusqueda.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.Button_CerrarBusqueda.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_CerrarBusqueda.Location = New System.Drawing.Point(12, 107)
        Me.Button_CerrarBusqueda.Name = "Button_CerrarBusqueda"
        Me.Button_CerrarBusqueda.Size = New System.Drawing.Size(197, 18)
        Me.Button_CerrarBusqueda.TabIndex = 63
        Me.Button_CerrarBusqueda.Text = "Color"
        '
        'TextBox_Texto
        '
        Me.TextBox_Texto.Location = New System.Drawing.Point(12, 38)
        Me.TextBox_Texto.Name = "TextBox_Texto"
        Me.TextBox_Texto.Size = New System.Drawing.Size(197, 20)
        Me.TextBox_Texto.TabIndex = 56
        '
        'Label_Texto
        '
        Me.Label_Texto.AutoSize = True
        Me.Label_Texto.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Texto.ForeColor = System.Drawing.Color.Black
        Me.Label_Texto.Location = New System.Drawing.Point(9, 22)
        Me.Label_Texto.Name = "Label_Texto"
        Me.Label_Texto.Size = New System.Drawing.Size(43, 13)
        Me.Label_Texto.TabIndex = 55
        Me.Label_Texto.Text = "Texto:"
        '
        'Label_Características
        '
        Me.Label_Características.AutoSize = True
        Me.Label_Características.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Características.ForeColor = System.Drawing.Color.Black
        Me.Label_Características.Location = New System.Drawing.Point(21, 537)
        Me.Label_Características.Name = "Label_Características"
        Me.Label_Características.Size = New System.Drawing.Size(97, 13)
        Me.Label_Características.TabIndex = 54
        Me.Label_Características.Text = "Características:"
        '
        'Picture_Impresora
        '
        Me.Picture_Impresora.Image = My.Resources.Resources.impresora_sin_sombra1
        Me.Picture_Impresora.Location = New System.Drawing.Point(12, 900)
        Me.Picture_Impresora.Name = "Picture_Impresora"
        Me.Picture_Impresora.Size = New System.Drawing.Size(78, 67)
        Me.Picture_Impresora.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Picture_Impresora.TabIndex = 156
        Me.Picture_Impresora.TabStop = False
        '
        'menu
        '
        Me.menu.Name = "menu"
        Me.menu.Size = New System.Drawing.Size(61, 4)
        '
        'SimpleButton_AnadirEtiqueta
        '
        Me.SimpleButton_AnadirEtiqueta.Appearance.BackColor = System.Drawing.Color.Black
        Me.SimpleButton_AnadirEtiqueta.Appearance.BackColor2 = System.Drawing.Color.Gainsboro
        Me.SimpleButton_AnadirEtiqueta.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton_AnadirEtiqueta.Appearance.ForeColor = System.Drawing.Color.White
        Me.SimpleButton_AnadirEtiqueta.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.SimpleButton_AnadirEtiqueta.Appearance.Options.UseBackColor = True
        Me.SimpleButton_AnadirEtiqueta.Appearance.Options.UseFont = True
        Me.SimpleButton_AnadirEtiqueta.Appearance.Options.UseForeColor = True
        Me.SimpleButton_AnadirEtiqueta.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.SimpleButton_AnadirEtiqueta.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SimpleButton_AnadirEtiqueta.Location = New System.Drawing.Point(202, 454)
        Me.SimpleButton_AnadirEtiqueta.Name = "SimpleButton_AnadirEtiqueta"
        Me.SimpleButton_AnadirEtiqueta.Size = New System.Drawing.Size(31, 27)
        Me.SimpleButton_AnadirEtiqueta.TabIndex = 157
        Me.SimpleButton_AnadirEtiqueta.Text = "+"
        '
        'Label_AnadirEtiqueta
        '
        Me.Label_AnadirEtiqueta.AutoSize = True
        Me.Label_AnadirEtiqueta.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_AnadirEtiqueta.ForeColor = System.Drawing.Color.Black
        Me.Label_AnadirEtiqueta.Location = New System.Drawing.Point(96, 460)
        Me.Label_AnadirEtiqueta.Name = "Label_AnadirEtiqueta"
        Me.Label_AnadirEtiqueta.Size = New System.Drawing.Size(100, 13)
        Me.Label_AnadirEtiqueta.TabIndex = 158
        Me.Label_AnadirEtiqueta.Text = "Añandir etiqueta"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(21, 717)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(85, 13)
        Me.Label1.TabIndex = 160
        Me.Label1.Text = "Herramientas:"
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.White
        Me.Panel3.Controls.Add(Me.Button_ImportarInmueble)
        Me.Panel3.Controls.Add(Me.Button_CargarModelo)
        Me.Panel3.Controls.Add(Me.Button_GuardarModelo)
        Me.Panel3.Location = New System.Drawing.Point(12, 733)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(221, 127)
        Me.Panel3.TabIndex = 159
        '
        'Button_ImportarInmueble
        '
        Me.Button_ImportarInmueble.Appearance.BackColor = System.Drawing.Color.Black
        Me.Button_ImportarInmueble.Appearance.BackColor2 = System.Drawing.Color.Gainsboro
        Me.Button_ImportarInmueble.Appearance.ForeColor = System.Drawing.Color.White
        Me.Button_ImportarInmueble.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.Button_ImportarInmueble.Appearance.Options.UseBackColor = True
        Me.Button_ImportarInmueble.Appearance.Options.UseForeColor = True
        Me.Button_ImportarInmueble.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.Button_ImportarInmueble.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_ImportarInmueble.Location = New System.Drawing.Point(12, 87)
        Me.Button_ImportarInmueble.Name = "Button_ImportarInmueble"
        Me.Button_ImportarInmueble.Size = New System.Drawing.Size(197, 18)
        Me.Button_ImportarInmueble.TabIndex = 65
        Me.Button_ImportarInmueble.Text = "Importar Inmueble"
        '
        'Button_CargarModelo
        '
        Me.Button_CargarModelo.Appearance.BackColor = System.Drawing.Color.Black
        Me.Button_CargarModelo.Appearance.BackColor2 = System.Drawing.Color.Gainsboro
        Me.Button_CargarModelo.Appearance.ForeColor = System.Drawing.Color.White
        Me.Button_CargarModelo.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.Button_CargarModelo.Appearance.Options.UseBackColor = True
        Me.Button_CargarModelo.Appearance.Options.UseForeColor = True
        Me.Button_CargarModelo.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.Button_CargarModelo.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_CargarModelo.Location = New System.Drawing.Point(12, 22)
        Me.Button_CargarModelo.Name = "Button_CargarModelo"
        Me.Button_CargarModelo.Size = New System.Drawing.Size(197, 18)
        Me.Button_CargarModelo.TabIndex = 64
        Me.Button_CargarModelo.Text = "Cargar Modelo"
        '
        'Button_GuardarModelo
        '
        Me.Button_GuardarModelo.Appearance.BackColor = System.Drawing.Color.Black
        Me.Button_GuardarModelo.Appearance.BackColor2 = System.Drawing.Color.Gainsboro
        Me.Button_GuardarModelo.Appearance.ForeColor = System.Drawing.Color.White
        Me.Button_GuardarModelo.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.Button_GuardarModelo.Appearance.Options.UseBackColor = True
        Me.Button_GuardarModelo.Appearance.Options.UseForeColor = True
        Me.Button_GuardarModelo.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.Button_GuardarModelo.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_GuardarModelo.Location = New System.Drawing.Point(12, 46)
        Me.Button_GuardarModelo.Name = "Button_GuardarModelo"
        Me.Button_GuardarModelo.Size = New System.Drawing.Size(197, 18)
        Me.Button_GuardarModelo.TabIndex = 63
        Me.Button_GuardarModelo.Text = "Guardar Modelo"
        '
        'EditorPublicidad
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1067, 979)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Label_AnadirEtiqueta)
        Me.Controls.Add(Me.SimpleButton_AnadirEtiqueta)
        Me.Controls.Add(Me.Picture_Impresora)
        Me.Controls.Add(Me.Label_Características)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Label_Campos)
        Me.Controls.Add(Me.PanelHerramientas)
        Me.Controls.Add(Me.Panel1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(1083, 1017)
        Me.MinimumSize = New System.Drawing.Size(1083, 1017)
        Me.Name = "EditorPublicidad"
        Me.Text = "Editor de Publicidad."
        Me.Panel1.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelHerramientas.ResumeLayout(False)
        Me.PanelHerramientas.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.Picture_Impresora, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
