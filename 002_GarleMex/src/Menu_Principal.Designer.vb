<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Menu_Principal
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Menu_Principal))
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.Button4 = New System.Windows.Forms.Button
        Me.ToolTipController1 = New DevExpress.Utils.ToolTipController(Me.components)
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.PictureBox_Avisos = New System.Windows.Forms.PictureBox
        Me.Timer_Revisa_Avisos = New System.Windows.Forms.Timer(Me.components)
        Me.Picture_Visita = New System.Windows.Forms.PictureBox
        Me.Picture_Agenda = New System.Windows.Forms.PictureBox
        Me.Picture_LogoCliente = New System.Windows.Forms.PictureBox
        Me.Picture_Alquiler_2 = New System.Windows.Forms.PictureBox
        Me.Picture_Alquiler_1 = New System.Windows.Forms.PictureBox
        Me.Picture_Alquiler = New System.Windows.Forms.PictureBox
        Me.Picture_Ventas_2 = New System.Windows.Forms.PictureBox
        Me.Picture_Ventas_1 = New System.Windows.Forms.PictureBox
        Me.Picture_Ventas = New System.Windows.Forms.PictureBox
        Me.Picture_Estadisticas_2 = New System.Windows.Forms.PictureBox
        Me.Picture_Estadisticas_1 = New System.Windows.Forms.PictureBox
        Me.Picture_Estadisticas = New System.Windows.Forms.PictureBox
        Me.Picture_Herramientas_2 = New System.Windows.Forms.PictureBox
        Me.Picture_Herramientas_1 = New System.Windows.Forms.PictureBox
        Me.Picture_Herramientas = New System.Windows.Forms.PictureBox
        Me.Picture_Clientes_2 = New System.Windows.Forms.PictureBox
        Me.Picture_Clientes_1 = New System.Windows.Forms.PictureBox
        Me.Picture_Clientes = New System.Windows.Forms.PictureBox
        Me.Picture_Busqueda_2 = New System.Windows.Forms.PictureBox
        Me.Picture_Busqueda_1 = New System.Windows.Forms.PictureBox
        Me.Picture_Propietarios = New System.Windows.Forms.PictureBox
        Me.Picture_Inmueble_1 = New System.Windows.Forms.PictureBox
        Me.Picture_Inmueble_2 = New System.Windows.Forms.PictureBox
        Me.Picture_Inmueble = New System.Windows.Forms.PictureBox
        Me.Picture_LogoLamb = New System.Windows.Forms.PictureBox
        Me.Picture_ImagenFondo = New System.Windows.Forms.PictureBox
        Me.Label_DEMO = New System.Windows.Forms.Label
        Me.Button_CONTRATAR_DEMO = New DevExpress.XtraEditors.SimpleButton
        Me.Timer_Actualizacion = New System.Windows.Forms.Timer(Me.components)
        Me.Button5 = New System.Windows.Forms.Button
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox_Avisos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picture_Visita, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picture_Agenda, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picture_LogoCliente, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picture_Alquiler_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picture_Alquiler_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picture_Alquiler, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picture_Ventas_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picture_Ventas_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picture_Ventas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picture_Estadisticas_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picture_Estadisticas_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picture_Estadisticas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picture_Herramientas_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picture_Herramientas_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picture_Herramientas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picture_Clientes_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picture_Clientes_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picture_Clientes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picture_Busqueda_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picture_Busqueda_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picture_Propietarios, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picture_Inmueble_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picture_Inmueble_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picture_Inmueble, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picture_LogoLamb, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picture_ImagenFondo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(413, 60)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 24
        Me.Button1.Text = "Button1"
        Me.Button1.UseVisualStyleBackColor = True
        Me.Button1.Visible = False
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(413, 89)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 22)
        Me.Button2.TabIndex = 25
        Me.Button2.Text = "Button2"
        Me.Button2.UseVisualStyleBackColor = True
        Me.Button2.Visible = False
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(413, 117)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(75, 21)
        Me.Button3.TabIndex = 27
        Me.Button3.Text = "Button3"
        Me.Button3.UseVisualStyleBackColor = True
        Me.Button3.Visible = False
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(510, 62)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(68, 21)
        Me.Button4.TabIndex = 28
        Me.Button4.Text = "Button4"
        Me.Button4.UseVisualStyleBackColor = True
        Me.Button4.Visible = False
        '
        'ToolTipController1
        '
        Me.ToolTipController1.AutoPopDelay = 1000
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.BotonCerrar_3
        Me.PictureBox1.InitialImage = Nothing
        Me.PictureBox1.Location = New System.Drawing.Point(916, 638)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(56, 56)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 29
        Me.PictureBox1.TabStop = False
        Me.ToolTipController1.SetTitle(Me.PictureBox1, "Cerrar Aplicación")
        '
        'PictureBox_Avisos
        '
        Me.PictureBox_Avisos.Image = My.Resources.Resources.AvisoMenuSinEnfocar2
        Me.PictureBox_Avisos.Location = New System.Drawing.Point(904, 493)
        Me.PictureBox_Avisos.Name = "PictureBox_Avisos"
        Me.PictureBox_Avisos.Size = New System.Drawing.Size(60, 60)
        Me.PictureBox_Avisos.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox_Avisos.TabIndex = 31
        Me.PictureBox_Avisos.TabStop = False
        Me.ToolTipController1.SetTitle(Me.PictureBox_Avisos, "Ver Todos los Avisos de Hoy")
        Me.ToolTipController1.SetToolTip(Me.PictureBox_Avisos, "Pulsar para ver todos los avisos del día.")
        '
        'Timer_Revisa_Avisos
        '
        Me.Timer_Revisa_Avisos.Interval = 30000
        '
        'Picture_Visita
        '
        Me.Picture_Visita.Image = My.Resources.Resources.Visitas_Normal
        Me.Picture_Visita.Location = New System.Drawing.Point(225, 546)
        Me.Picture_Visita.Name = "Picture_Visita"
        Me.Picture_Visita.Size = New System.Drawing.Size(105, 105)
        Me.Picture_Visita.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Picture_Visita.TabIndex = 30
        Me.Picture_Visita.TabStop = False
        '
        'Picture_Agenda
        '
        Me.Picture_Agenda.Image = My.Resources.Resources.Agenda_Normal
        Me.Picture_Agenda.Location = New System.Drawing.Point(340, 546)
        Me.Picture_Agenda.Name = "Picture_Agenda"
        Me.Picture_Agenda.Size = New System.Drawing.Size(126, 114)
        Me.Picture_Agenda.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Picture_Agenda.TabIndex = 26
        Me.Picture_Agenda.TabStop = False
        '
        'Picture_LogoCliente
        '
        Me.Picture_LogoCliente.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Picture_LogoCliente.Location = New System.Drawing.Point(12, 7)
        Me.Picture_LogoCliente.Name = "Picture_LogoCliente"
        Me.Picture_LogoCliente.Size = New System.Drawing.Size(300, 150)
        Me.Picture_LogoCliente.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Picture_LogoCliente.TabIndex = 23
        Me.Picture_LogoCliente.TabStop = False
        '
        'Picture_Alquiler_2
        '
        Me.Picture_Alquiler_2.Location = New System.Drawing.Point(1314, 319)
        Me.Picture_Alquiler_2.Name = "Picture_Alquiler_2"
        Me.Picture_Alquiler_2.Size = New System.Drawing.Size(78, 46)
        Me.Picture_Alquiler_2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Picture_Alquiler_2.TabIndex = 22
        Me.Picture_Alquiler_2.TabStop = False
        Me.Picture_Alquiler_2.Visible = False
        '
        'Picture_Alquiler_1
        '
        Me.Picture_Alquiler_1.Location = New System.Drawing.Point(1314, 267)
        Me.Picture_Alquiler_1.Name = "Picture_Alquiler_1"
        Me.Picture_Alquiler_1.Size = New System.Drawing.Size(78, 46)
        Me.Picture_Alquiler_1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Picture_Alquiler_1.TabIndex = 21
        Me.Picture_Alquiler_1.TabStop = False
        Me.Picture_Alquiler_1.Visible = False
        '
        'Picture_Alquiler
        '
        Me.Picture_Alquiler.ErrorImage = CType(resources.GetObject("Picture_Alquiler.ErrorImage"), System.Drawing.Image)
        Me.Picture_Alquiler.Image = My.Resources.Resources.Alquileres_Normal
        Me.Picture_Alquiler.Location = New System.Drawing.Point(770, 286)
        Me.Picture_Alquiler.Name = "Picture_Alquiler"
        Me.Picture_Alquiler.Size = New System.Drawing.Size(194, 145)
        Me.Picture_Alquiler.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Picture_Alquiler.TabIndex = 20
        Me.Picture_Alquiler.TabStop = False
        '
        'Picture_Ventas_2
        '
        Me.Picture_Ventas_2.Location = New System.Drawing.Point(1230, 319)
        Me.Picture_Ventas_2.Name = "Picture_Ventas_2"
        Me.Picture_Ventas_2.Size = New System.Drawing.Size(78, 46)
        Me.Picture_Ventas_2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Picture_Ventas_2.TabIndex = 19
        Me.Picture_Ventas_2.TabStop = False
        Me.Picture_Ventas_2.Visible = False
        '
        'Picture_Ventas_1
        '
        Me.Picture_Ventas_1.Location = New System.Drawing.Point(1230, 267)
        Me.Picture_Ventas_1.Name = "Picture_Ventas_1"
        Me.Picture_Ventas_1.Size = New System.Drawing.Size(78, 46)
        Me.Picture_Ventas_1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Picture_Ventas_1.TabIndex = 18
        Me.Picture_Ventas_1.TabStop = False
        Me.Picture_Ventas_1.Visible = False
        '
        'Picture_Ventas
        '
        Me.Picture_Ventas.Image = My.Resources.Resources.Ventas_Normal
        Me.Picture_Ventas.Location = New System.Drawing.Point(770, 135)
        Me.Picture_Ventas.Name = "Picture_Ventas"
        Me.Picture_Ventas.Size = New System.Drawing.Size(194, 145)
        Me.Picture_Ventas.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Picture_Ventas.TabIndex = 17
        Me.Picture_Ventas.TabStop = False
        '
        'Picture_Estadisticas_2
        '
        Me.Picture_Estadisticas_2.Location = New System.Drawing.Point(1146, 319)
        Me.Picture_Estadisticas_2.Name = "Picture_Estadisticas_2"
        Me.Picture_Estadisticas_2.Size = New System.Drawing.Size(78, 46)
        Me.Picture_Estadisticas_2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Picture_Estadisticas_2.TabIndex = 16
        Me.Picture_Estadisticas_2.TabStop = False
        Me.Picture_Estadisticas_2.Visible = False
        '
        'Picture_Estadisticas_1
        '
        Me.Picture_Estadisticas_1.Location = New System.Drawing.Point(1146, 267)
        Me.Picture_Estadisticas_1.Name = "Picture_Estadisticas_1"
        Me.Picture_Estadisticas_1.Size = New System.Drawing.Size(78, 46)
        Me.Picture_Estadisticas_1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Picture_Estadisticas_1.TabIndex = 15
        Me.Picture_Estadisticas_1.TabStop = False
        Me.Picture_Estadisticas_1.Visible = False
        '
        'Picture_Estadisticas
        '
        Me.Picture_Estadisticas.Image = My.Resources.Resources.Estadisticas_Normal
        Me.Picture_Estadisticas.Location = New System.Drawing.Point(648, 540)
        Me.Picture_Estadisticas.Name = "Picture_Estadisticas"
        Me.Picture_Estadisticas.Size = New System.Drawing.Size(150, 120)
        Me.Picture_Estadisticas.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Picture_Estadisticas.TabIndex = 14
        Me.Picture_Estadisticas.TabStop = False
        '
        'Picture_Herramientas_2
        '
        Me.Picture_Herramientas_2.Image = CType(resources.GetObject("Picture_Herramientas_2.Image"), System.Drawing.Image)
        Me.Picture_Herramientas_2.Location = New System.Drawing.Point(1052, 319)
        Me.Picture_Herramientas_2.Name = "Picture_Herramientas_2"
        Me.Picture_Herramientas_2.Size = New System.Drawing.Size(78, 46)
        Me.Picture_Herramientas_2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Picture_Herramientas_2.TabIndex = 13
        Me.Picture_Herramientas_2.TabStop = False
        Me.Picture_Herramientas_2.Visible = False
        '
        'Picture_Herramientas_1
        '
        Me.Picture_Herramientas_1.Image = CType(resources.GetObject("Picture_Herramientas_1.Image"), System.Drawing.Image)
        Me.Picture_Herramientas_1.Location = New System.Drawing.Point(1052, 267)
        Me.Picture_Herramientas_1.Name = "Picture_Herramientas_1"
        Me.Picture_Herramientas_1.Size = New System.Drawing.Size(78, 46)
        Me.Picture_Herramientas_1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Picture_Herramientas_1.TabIndex = 12
        Me.Picture_Herramientas_1.TabStop = False
        Me.Picture_Herramientas_1.Visible = False
        '
        'Picture_Herramientas
        '
        Me.Picture_Herramientas.Image = My.Resources.Resources.Herramientas_Normal
        Me.Picture_Herramientas.Location = New System.Drawing.Point(489, 540)
        Me.Picture_Herramientas.Name = "Picture_Herramientas"
        Me.Picture_Herramientas.Size = New System.Drawing.Size(164, 120)
        Me.Picture_Herramientas.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Picture_Herramientas.TabIndex = 11
        Me.Picture_Herramientas.TabStop = False
        '
        'Picture_Clientes_2
        '
        Me.Picture_Clientes_2.Image = CType(resources.GetObject("Picture_Clientes_2.Image"), System.Drawing.Image)
        Me.Picture_Clientes_2.Location = New System.Drawing.Point(1230, 215)
        Me.Picture_Clientes_2.Name = "Picture_Clientes_2"
        Me.Picture_Clientes_2.Size = New System.Drawing.Size(78, 46)
        Me.Picture_Clientes_2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Picture_Clientes_2.TabIndex = 10
        Me.Picture_Clientes_2.TabStop = False
        Me.Picture_Clientes_2.Visible = False
        '
        'Picture_Clientes_1
        '
        Me.Picture_Clientes_1.Image = CType(resources.GetObject("Picture_Clientes_1.Image"), System.Drawing.Image)
        Me.Picture_Clientes_1.Location = New System.Drawing.Point(1230, 163)
        Me.Picture_Clientes_1.Name = "Picture_Clientes_1"
        Me.Picture_Clientes_1.Size = New System.Drawing.Size(78, 46)
        Me.Picture_Clientes_1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Picture_Clientes_1.TabIndex = 9
        Me.Picture_Clientes_1.TabStop = False
        Me.Picture_Clientes_1.Visible = False
        '
        'Picture_Clientes
        '
        Me.Picture_Clientes.Image = My.Resources.Resources.Clientes_Normal
        Me.Picture_Clientes.Location = New System.Drawing.Point(12, 314)
        Me.Picture_Clientes.Name = "Picture_Clientes"
        Me.Picture_Clientes.Size = New System.Drawing.Size(194, 145)
        Me.Picture_Clientes.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Picture_Clientes.TabIndex = 8
        Me.Picture_Clientes.TabStop = False
        '
        'Picture_Busqueda_2
        '
        Me.Picture_Busqueda_2.Image = CType(resources.GetObject("Picture_Busqueda_2.Image"), System.Drawing.Image)
        Me.Picture_Busqueda_2.Location = New System.Drawing.Point(1146, 215)
        Me.Picture_Busqueda_2.Name = "Picture_Busqueda_2"
        Me.Picture_Busqueda_2.Size = New System.Drawing.Size(78, 46)
        Me.Picture_Busqueda_2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Picture_Busqueda_2.TabIndex = 7
        Me.Picture_Busqueda_2.TabStop = False
        Me.Picture_Busqueda_2.Visible = False
        '
        'Picture_Busqueda_1
        '
        Me.Picture_Busqueda_1.Image = CType(resources.GetObject("Picture_Busqueda_1.Image"), System.Drawing.Image)
        Me.Picture_Busqueda_1.Location = New System.Drawing.Point(1146, 163)
        Me.Picture_Busqueda_1.Name = "Picture_Busqueda_1"
        Me.Picture_Busqueda_1.Size = New System.Drawing.Size(78, 46)
        Me.Picture_Busqueda_1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Picture_Busqueda_1.TabIndex = 6
        Me.Picture_Busqueda_1.TabStop = False
        Me.Picture_Busqueda_1.Visible = False
        '
        'Picture_Propietarios
        '
        Me.Picture_Propietarios.Image = My.Resources.Resources.Propietarios_Normal
        Me.Picture_Propietarios.Location = New System.Drawing.Point(12, 465)
        Me.Picture_Propietarios.Name = "Picture_Propietarios"
        Me.Picture_Propietarios.Size = New System.Drawing.Size(194, 145)
        Me.Picture_Propietarios.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Picture_Propietarios.TabIndex = 5
        Me.Picture_Propietarios.TabStop = False
        '
        'Picture_Inmueble_1
        '
        Me.Picture_Inmueble_1.Image = CType(resources.GetObject("Picture_Inmueble_1.Image"), System.Drawing.Image)
        Me.Picture_Inmueble_1.Location = New System.Drawing.Point(1052, 163)
        Me.Picture_Inmueble_1.Name = "Picture_Inmueble_1"
        Me.Picture_Inmueble_1.Size = New System.Drawing.Size(78, 46)
        Me.Picture_Inmueble_1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Picture_Inmueble_1.TabIndex = 4
        Me.Picture_Inmueble_1.TabStop = False
        Me.Picture_Inmueble_1.Visible = False
        '
        'Picture_Inmueble_2
        '
        Me.Picture_Inmueble_2.Image = CType(resources.GetObject("Picture_Inmueble_2.Image"), System.Drawing.Image)
        Me.Picture_Inmueble_2.Location = New System.Drawing.Point(1052, 215)
        Me.Picture_Inmueble_2.Name = "Picture_Inmueble_2"
        Me.Picture_Inmueble_2.Size = New System.Drawing.Size(78, 46)
        Me.Picture_Inmueble_2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Picture_Inmueble_2.TabIndex = 3
        Me.Picture_Inmueble_2.TabStop = False
        Me.Picture_Inmueble_2.Visible = False
        '
        'Picture_Inmueble
        '
        Me.Picture_Inmueble.Image = My.Resources.Resources.Inmuebles_Normal
        Me.Picture_Inmueble.Location = New System.Drawing.Point(12, 163)
        Me.Picture_Inmueble.Name = "Picture_Inmueble"
        Me.Picture_Inmueble.Size = New System.Drawing.Size(194, 145)
        Me.Picture_Inmueble.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Picture_Inmueble.TabIndex = 2
        Me.Picture_Inmueble.TabStop = False
        '
        'Picture_LogoLamb
        '
        Me.Picture_LogoLamb.Image = My.Resources.Resources.Logo_CiontrolWebColor
        Me.Picture_LogoLamb.Location = New System.Drawing.Point(727, 12)
        Me.Picture_LogoLamb.Name = "Picture_LogoLamb"
        Me.Picture_LogoLamb.Size = New System.Drawing.Size(237, 99)
        Me.Picture_LogoLamb.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Picture_LogoLamb.TabIndex = 1
        Me.Picture_LogoLamb.TabStop = False
        '
        'Picture_ImagenFondo
        '
        Me.Picture_ImagenFondo.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.Picture_ImagenFondo.Image = CType(resources.GetObject("Picture_ImagenFondo.Image"), System.Drawing.Image)
        Me.Picture_ImagenFondo.Location = New System.Drawing.Point(-4, -1)
        Me.Picture_ImagenFondo.Name = "Picture_ImagenFondo"
        Me.Picture_ImagenFondo.Size = New System.Drawing.Size(986, 704)
        Me.Picture_ImagenFondo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Picture_ImagenFondo.TabIndex = 0
        Me.Picture_ImagenFondo.TabStop = False
        '
        'Label_DEMO
        '
        Me.Label_DEMO.AutoSize = True
        Me.Label_DEMO.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_DEMO.ForeColor = System.Drawing.Color.Red
        Me.Label_DEMO.Location = New System.Drawing.Point(66, 622)
        Me.Label_DEMO.Name = "Label_DEMO"
        Me.Label_DEMO.Size = New System.Drawing.Size(89, 29)
        Me.Label_DEMO.TabIndex = 32
        Me.Label_DEMO.Text = "DEMO"
        Me.Label_DEMO.Visible = False
        '
        'Button_CONTRATAR_DEMO
        '
        Me.Button_CONTRATAR_DEMO.Appearance.BackColor = System.Drawing.Color.Black
        Me.Button_CONTRATAR_DEMO.Appearance.BackColor2 = System.Drawing.Color.Gainsboro
        Me.Button_CONTRATAR_DEMO.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Button_CONTRATAR_DEMO.Appearance.ForeColor = System.Drawing.Color.White
        Me.Button_CONTRATAR_DEMO.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.Button_CONTRATAR_DEMO.Appearance.Options.UseBackColor = True
        Me.Button_CONTRATAR_DEMO.Appearance.Options.UseFont = True
        Me.Button_CONTRATAR_DEMO.Appearance.Options.UseForeColor = True
        Me.Button_CONTRATAR_DEMO.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.Button_CONTRATAR_DEMO.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_CONTRATAR_DEMO.Location = New System.Drawing.Point(29, 654)
        Me.Button_CONTRATAR_DEMO.Name = "Button_CONTRATAR_DEMO"
        Me.Button_CONTRATAR_DEMO.Size = New System.Drawing.Size(159, 21)
        Me.Button_CONTRATAR_DEMO.TabIndex = 158
        Me.Button_CONTRATAR_DEMO.Text = "Contratar Producto"
        Me.Button_CONTRATAR_DEMO.Visible = False
        '
        'Timer_Actualizacion
        '
        Me.Timer_Actualizacion.Interval = 3000
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(593, 100)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(86, 38)
        Me.Button5.TabIndex = 159
        Me.Button5.Text = "Button5"
        Me.Button5.UseVisualStyleBackColor = True
        Me.Button5.Visible = False
        '
        'Menu_Principal
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(982, 703)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Button_CONTRATAR_DEMO)
        Me.Controls.Add(Me.Label_DEMO)
        Me.Controls.Add(Me.PictureBox_Avisos)
        Me.Controls.Add(Me.Picture_Visita)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Picture_Agenda)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Picture_LogoCliente)
        Me.Controls.Add(Me.Picture_Alquiler_2)
        Me.Controls.Add(Me.Picture_Alquiler_1)
        Me.Controls.Add(Me.Picture_Alquiler)
        Me.Controls.Add(Me.Picture_Ventas_2)
        Me.Controls.Add(Me.Picture_Ventas_1)
        Me.Controls.Add(Me.Picture_Ventas)
        Me.Controls.Add(Me.Picture_Estadisticas_2)
        Me.Controls.Add(Me.Picture_Estadisticas_1)
        Me.Controls.Add(Me.Picture_Estadisticas)
        Me.Controls.Add(Me.Picture_Herramientas_2)
        Me.Controls.Add(Me.Picture_Herramientas_1)
        Me.Controls.Add(Me.Picture_Herramientas)
        Me.Controls.Add(Me.Picture_Clientes_2)
        Me.Controls.Add(Me.Picture_Clientes_1)
        Me.Controls.Add(Me.Picture_Clientes)
        Me.Controls.Add(Me.Picture_Busqueda_2)
        Me.Controls.Add(Me.Picture_Busqueda_1)
        Me.Controls.Add(Me.Picture_Propietarios)
        Me.Controls.Add(Me.Picture_Inmueble_1)
        Me.Controls.Add(Me.Picture_Inmueble_2)
        Me.Controls.Add(Me.Picture_Inmueble)
        Me.Controls.Add(Me.Picture_LogoLamb)
        Me.Controls.Add(Me.Picture_ImagenFondo)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Menu_Principal"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "LorleTor Cloud"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_Avisos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Picture_Visita, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Picture_Agenda, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Picture_LogoCliente, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Picture_Alquiler_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Picture_Alquiler_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Picture_Alquiler, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Picture_Ventas_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Picture_Ventas_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Picture_Ventas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Picture_Estadisticas_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Picture_Estadisticas_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Picture_Estadisticas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Picture_Herramientas_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Picture_Herramientas_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Picture_Herramientas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Picture_Clientes_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Picture_Clientes_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Picture_Clientes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Picture_Busqueda_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Picture_Busqueda_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Picture_Propietarios, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Picture_Inmueble_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Picture_Inmueble_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Picture_Inmueble, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Picture_LogoLamb, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Picture_ImagenFondo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Picture_ImagenFondo As System.Windows.Forms.PictureBox
    Friend WithEvents Picture_LogoLamb As System.Windows.Forms.PictureBox
    Friend WithEvents Picture_Inmueble As System.Windows.Forms.PictureBox
    Friend WithEvents Picture_Inmueble_2 As System.Windows.Forms.PictureBox
    Friend WithEvents Picture_Inmueble_1 As System.Windows.Forms.PictureBox
    Friend WithEvents Picture_Propietarios As System.Windows.Forms.PictureBox
    Friend WithEvents Picture_Busqueda_1 As System.Windows.Forms.PictureBox
    Friend WithEvents Picture_Busqueda_2 As System.Windows.Forms.PictureBox
    Friend WithEvents Picture_Clientes As System.Windows.Forms.PictureBox
    Friend WithEvents Picture_Clientes_1 As System.Windows.Forms.PictureBox
    Friend WithEvents Picture_Clientes_2 As System.Windows.Forms.PictureBox
    Friend WithEvents Picture_Herramientas As System.Windows.Forms.PictureBox
    Friend WithEvents Picture_Herramientas_1 As System.Windows.Forms.PictureBox
    Friend WithEvents Picture_Herramientas_2 As System.Windows.Forms.PictureBox
    Friend WithEvents Picture_Estadisticas As System.Windows.Forms.PictureBox
    Friend WithEvents Picture_Estadisticas_1 As System.Windows.Forms.PictureBox
    Friend WithEvents Picture_Estadisticas_2 As System.Windows.Forms.PictureBox
    Friend WithEvents Picture_Ventas As System.Windows.Forms.PictureBox
    Friend WithEvents Picture_Ventas_1 As System.Windows.Forms.PictureBox
    Friend WithEvents Picture_Ventas_2 As System.Windows.Forms.PictureBox
    Friend WithEvents Picture_Alquiler As System.Windows.Forms.PictureBox
    Friend WithEvents Picture_Alquiler_1 As System.Windows.Forms.PictureBox
    Friend WithEvents Picture_Alquiler_2 As System.Windows.Forms.PictureBox
    Friend WithEvents Picture_LogoCliente As System.Windows.Forms.PictureBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Picture_Agenda As System.Windows.Forms.PictureBox
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents ToolTipController1 As DevExpress.Utils.ToolTipController
    Friend WithEvents Picture_Visita As System.Windows.Forms.PictureBox
    Private WithEvents Timer_Revisa_Avisos As System.Windows.Forms.Timer
    Friend WithEvents PictureBox_Avisos As System.Windows.Forms.PictureBox
    Friend WithEvents Label_DEMO As System.Windows.Forms.Label
    Friend WithEvents Button_CONTRATAR_DEMO As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Timer_Actualizacion As System.Windows.Forms.Timer
    Friend WithEvents Button5 As System.Windows.Forms.Button

End Class
