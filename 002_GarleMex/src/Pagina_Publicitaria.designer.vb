<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Pagina_Publicitaria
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Pagina_Publicitaria))
        Me.LabelControl_TituloExplicacion = New DevExpress.XtraEditors.LabelControl()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.SimpleButton7 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton6 = New DevExpress.XtraEditors.SimpleButton()
        Me.Group_HerramientasTexto = New System.Windows.Forms.GroupBox()
        Me.FontEdit1 = New DevExpress.XtraEditors.FontEdit()
        Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton()
        Me.Combo_TamañoFuente = New System.Windows.Forms.ComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.ColorEdit2 = New DevExpress.XtraEditors.ColorEdit()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ColorEdit1 = New DevExpress.XtraEditors.ColorEdit()
        Me.RadioButton5 = New System.Windows.Forms.RadioButton()
        Me.RadioButton9 = New System.Windows.Forms.RadioButton()
        Me.SimpleButton4 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton3 = New DevExpress.XtraEditors.SimpleButton()
        Me.Group_HerramientasOtras = New System.Windows.Forms.GroupBox()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.Combo_ColorBarraVenta = New System.Windows.Forms.ComboBox()
        Me.RadioButton6 = New System.Windows.Forms.RadioButton()
        Me.RadioButton7 = New System.Windows.Forms.RadioButton()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Group_HerramientasImagenes = New System.Windows.Forms.GroupBox()
        Me.SimpleButton5 = New DevExpress.XtraEditors.SimpleButton()
        Me.Button_CerrarInmueble = New DevExpress.XtraEditors.SimpleButton()
        Me.RadioButton4 = New System.Windows.Forms.RadioButton()
        Me.RadioButton3 = New System.Windows.Forms.RadioButton()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.ProgressBarControl1 = New DevExpress.XtraEditors.ProgressBarControl()
        Me.Picture_04 = New System.Windows.Forms.PictureBox()
        Me.Picture_01 = New System.Windows.Forms.PictureBox()
        Me.Picture_03 = New System.Windows.Forms.PictureBox()
        Me.Picture_02 = New System.Windows.Forms.PictureBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Picture_Foto06 = New System.Windows.Forms.PictureBox()
        Me.Picture_Foto05 = New System.Windows.Forms.PictureBox()
        Me.Picture_Foto04 = New System.Windows.Forms.PictureBox()
        Me.Picture_Foto03 = New System.Windows.Forms.PictureBox()
        Me.Picture_Foto02 = New System.Windows.Forms.PictureBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Labe_Consumo = New DevExpress.XtraEditors.LabelControl()
        Me.Label_Emisiones = New DevExpress.XtraEditors.LabelControl()
        Me.Label_Calificacion = New DevExpress.XtraEditors.LabelControl()
        Me.Label_CuartosdeAseo_Value = New DevExpress.XtraEditors.LabelControl()
        Me.Label_CuartosdeBaño_Value = New DevExpress.XtraEditors.LabelControl()
        Me.Label_Habitaciones_Value = New DevExpress.XtraEditors.LabelControl()
        Me.Label_MetrosConstruidos_Value = New DevExpress.XtraEditors.LabelControl()
        Me.Label_Zona_Value = New DevExpress.XtraEditors.LabelControl()
        Me.Label_CuartosdeAseo = New DevExpress.XtraEditors.LabelControl()
        Me.Label_CuartosdeBaño = New DevExpress.XtraEditors.LabelControl()
        Me.Label_Habitaciones = New DevExpress.XtraEditors.LabelControl()
        Me.Label_MetrosConstruidos = New DevExpress.XtraEditors.LabelControl()
        Me.Label_Zona = New DevExpress.XtraEditors.LabelControl()
        Me.Label_Caracteristicas = New DevExpress.XtraEditors.LabelControl()
        Me.PictureBox_EscalaEnergetica = New System.Windows.Forms.PictureBox()
        Me.Label_ReferenciaInmobiliaria = New DevExpress.XtraEditors.LabelControl()
        Me.Label_TipoInmuebleImporte = New DevExpress.XtraEditors.LabelControl()
        Me.Picture_VentaAlquiler = New System.Windows.Forms.PictureBox()
        Me.Picture_Foto01 = New System.Windows.Forms.PictureBox()
        Me.Label_CodigoPoblacion = New DevExpress.XtraEditors.LabelControl()
        Me.Label_TelefonoEmail = New DevExpress.XtraEditors.LabelControl()
        Me.Label_DireccionInmobiliaria = New DevExpress.XtraEditors.LabelControl()
        Me.Label_NombreInmobiliaria = New DevExpress.XtraEditors.LabelControl()
        Me.Picture_LogoCliente = New System.Windows.Forms.PictureBox()
        Me.LabelControl_ExplicacionGeneral = New DevExpress.XtraEditors.LabelControl()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.ToolTipController1 = New DevExpress.Utils.ToolTipController(Me.components)
        Me.ImageList2 = New System.Windows.Forms.ImageList(Me.components)
        Me.Button4 = New System.Windows.Forms.Button()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.PictureBox7 = New System.Windows.Forms.PictureBox()
        Me.Picture_Barra_RojoVenta = New System.Windows.Forms.PictureBox()
        Me.Picture_Barra_AzulVenta = New System.Windows.Forms.PictureBox()
        Me.Picture_Barra_VerdeVenta = New System.Windows.Forms.PictureBox()
        Me.Picture_Barra_AmarilloVenta = New System.Windows.Forms.PictureBox()
        Me.Picture_Barra_NaranjaVenta = New System.Windows.Forms.PictureBox()
        Me.Picture_Barra_VioletaVenta = New System.Windows.Forms.PictureBox()
        Me.Picture_Barra_RojoAlquiler = New System.Windows.Forms.PictureBox()
        Me.Picture_Barra_AzulAlquiler = New System.Windows.Forms.PictureBox()
        Me.Picture_Barra_VerdeAlquiler = New System.Windows.Forms.PictureBox()
        Me.Picture_Barra_AmarilloAlquiler = New System.Windows.Forms.PictureBox()
        Me.Picture_Barra_NaranjaAlquiler = New System.Windows.Forms.PictureBox()
        Me.Picture_Barra_VioletaAlquiler = New System.Windows.Forms.PictureBox()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.Panel1.SuspendLayout()
        Me.Group_HerramientasTexto.SuspendLayout()
        CType(Me.FontEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ColorEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ColorEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Group_HerramientasOtras.SuspendLayout()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Group_HerramientasImagenes.SuspendLayout()
        CType(Me.ProgressBarControl1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picture_04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picture_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picture_03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picture_02, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        CType(Me.Picture_Foto06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picture_Foto05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picture_Foto04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picture_Foto03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picture_Foto02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox_EscalaEnergetica, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picture_VentaAlquiler, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picture_Foto01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picture_LogoCliente, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picture_Barra_RojoVenta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picture_Barra_AzulVenta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picture_Barra_VerdeVenta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picture_Barra_AmarilloVenta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picture_Barra_NaranjaVenta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picture_Barra_VioletaVenta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picture_Barra_RojoAlquiler, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picture_Barra_AzulAlquiler, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picture_Barra_VerdeAlquiler, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picture_Barra_AmarilloAlquiler, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picture_Barra_NaranjaAlquiler, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picture_Barra_VioletaAlquiler, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LabelControl_TituloExplicacion
        '
        Me.LabelControl_TituloExplicacion.Appearance.BackColor = System.Drawing.Color.White
        Me.LabelControl_TituloExplicacion.Appearance.BorderColor = System.Drawing.Color.LightGray
        Me.LabelControl_TituloExplicacion.Appearance.Font = New System.Drawing.Font("Tahoma", 20.0!, System.Drawing.FontStyle.Bold)
        Me.LabelControl_TituloExplicacion.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl_TituloExplicacion.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.LabelControl_TituloExplicacion.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl_TituloExplicacion.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.LabelControl_TituloExplicacion.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelControl_TituloExplicacion.Location = New System.Drawing.Point(339, 163)
        Me.LabelControl_TituloExplicacion.Name = "LabelControl_TituloExplicacion"
        Me.LabelControl_TituloExplicacion.Size = New System.Drawing.Size(378, 37)
        Me.LabelControl_TituloExplicacion.TabIndex = 1
        Me.LabelControl_TituloExplicacion.Text = "Título explicación General"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Button6)
        Me.Panel1.Controls.Add(Me.SimpleButton7)
        Me.Panel1.Controls.Add(Me.SimpleButton6)
        Me.Panel1.Controls.Add(Me.Group_HerramientasTexto)
        Me.Panel1.Controls.Add(Me.SimpleButton4)
        Me.Panel1.Controls.Add(Me.SimpleButton3)
        Me.Panel1.Controls.Add(Me.Group_HerramientasOtras)
        Me.Panel1.Controls.Add(Me.PictureBox5)
        Me.Panel1.Controls.Add(Me.PictureBox1)
        Me.Panel1.Controls.Add(Me.Group_HerramientasImagenes)
        Me.Panel1.Controls.Add(Me.ProgressBarControl1)
        Me.Panel1.Controls.Add(Me.Picture_04)
        Me.Panel1.Controls.Add(Me.Picture_01)
        Me.Panel1.Controls.Add(Me.Picture_03)
        Me.Panel1.Controls.Add(Me.Picture_02)
        Me.Panel1.Controls.Add(Me.Panel2)
        Me.Panel1.Location = New System.Drawing.Point(12, 12)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(930, 660)
        Me.Panel1.TabIndex = 2
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(655, 11)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(106, 30)
        Me.Button6.TabIndex = 23
        Me.Button6.Text = "Button6"
        Me.Button6.UseVisualStyleBackColor = True
        Me.Button6.Visible = False
        '
        'SimpleButton7
        '
        Me.SimpleButton7.Appearance.BackColor = System.Drawing.Color.Black
        Me.SimpleButton7.Appearance.BackColor2 = System.Drawing.Color.Gainsboro
        Me.SimpleButton7.Appearance.ForeColor = System.Drawing.Color.White
        Me.SimpleButton7.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.SimpleButton7.Appearance.Options.UseBackColor = True
        Me.SimpleButton7.Appearance.Options.UseForeColor = True
        Me.SimpleButton7.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.SimpleButton7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SimpleButton7.Location = New System.Drawing.Point(850, 581)
        Me.SimpleButton7.Name = "SimpleButton7"
        Me.SimpleButton7.Size = New System.Drawing.Size(75, 21)
        Me.SimpleButton7.TabIndex = 22
        Me.SimpleButton7.Text = "JPG"
        Me.SimpleButton7.ToolTip = "Guardar el Folleto Publicitario en formato JPG"
        '
        'SimpleButton6
        '
        Me.SimpleButton6.Appearance.BackColor = System.Drawing.Color.Black
        Me.SimpleButton6.Appearance.BackColor2 = System.Drawing.Color.Gainsboro
        Me.SimpleButton6.Appearance.ForeColor = System.Drawing.Color.White
        Me.SimpleButton6.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.SimpleButton6.Appearance.Options.UseBackColor = True
        Me.SimpleButton6.Appearance.Options.UseForeColor = True
        Me.SimpleButton6.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.SimpleButton6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SimpleButton6.Location = New System.Drawing.Point(771, 581)
        Me.SimpleButton6.Name = "SimpleButton6"
        Me.SimpleButton6.Size = New System.Drawing.Size(75, 21)
        Me.SimpleButton6.TabIndex = 21
        Me.SimpleButton6.Text = "PDF"
        Me.SimpleButton6.ToolTip = "Guardar el Folleto Publicitario en formato PDF"
        '
        'Group_HerramientasTexto
        '
        Me.Group_HerramientasTexto.Controls.Add(Me.FontEdit1)
        Me.Group_HerramientasTexto.Controls.Add(Me.SimpleButton2)
        Me.Group_HerramientasTexto.Controls.Add(Me.Combo_TamañoFuente)
        Me.Group_HerramientasTexto.Controls.Add(Me.Label3)
        Me.Group_HerramientasTexto.Controls.Add(Me.ColorEdit2)
        Me.Group_HerramientasTexto.Controls.Add(Me.Label2)
        Me.Group_HerramientasTexto.Controls.Add(Me.Label1)
        Me.Group_HerramientasTexto.Controls.Add(Me.ColorEdit1)
        Me.Group_HerramientasTexto.Controls.Add(Me.RadioButton5)
        Me.Group_HerramientasTexto.Controls.Add(Me.RadioButton9)
        Me.Group_HerramientasTexto.Location = New System.Drawing.Point(768, 391)
        Me.Group_HerramientasTexto.Name = "Group_HerramientasTexto"
        Me.Group_HerramientasTexto.Size = New System.Drawing.Size(157, 181)
        Me.Group_HerramientasTexto.TabIndex = 9
        Me.Group_HerramientasTexto.TabStop = False
        Me.Group_HerramientasTexto.Text = "Herramientas Texto"
        Me.Group_HerramientasTexto.Visible = False
        '
        'FontEdit1
        '
        Me.FontEdit1.Location = New System.Drawing.Point(17, 128)
        Me.FontEdit1.Name = "FontEdit1"
        Me.FontEdit1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.FontEdit1.Size = New System.Drawing.Size(123, 20)
        Me.FontEdit1.TabIndex = 19
        '
        'SimpleButton2
        '
        Me.SimpleButton2.Appearance.BackColor = System.Drawing.Color.Black
        Me.SimpleButton2.Appearance.BackColor2 = System.Drawing.Color.Gainsboro
        Me.SimpleButton2.Appearance.ForeColor = System.Drawing.Color.White
        Me.SimpleButton2.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.SimpleButton2.Appearance.Options.UseBackColor = True
        Me.SimpleButton2.Appearance.Options.UseForeColor = True
        Me.SimpleButton2.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.SimpleButton2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SimpleButton2.Location = New System.Drawing.Point(17, 154)
        Me.SimpleButton2.Name = "SimpleButton2"
        Me.SimpleButton2.Size = New System.Drawing.Size(123, 21)
        Me.SimpleButton2.TabIndex = 18
        Me.SimpleButton2.Text = "Cerrar"
        '
        'Combo_TamañoFuente
        '
        Me.Combo_TamañoFuente.FormattingEnabled = True
        Me.Combo_TamañoFuente.Location = New System.Drawing.Point(73, 105)
        Me.Combo_TamañoFuente.Name = "Combo_TamañoFuente"
        Me.Combo_TamañoFuente.Size = New System.Drawing.Size(67, 21)
        Me.Combo_TamañoFuente.TabIndex = 17
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(17, 108)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(46, 13)
        Me.Label3.TabIndex = 16
        Me.Label3.Text = "Tamaño"
        '
        'ColorEdit2
        '
        Me.ColorEdit2.EditValue = System.Drawing.Color.Empty
        Me.ColorEdit2.Location = New System.Drawing.Point(81, 83)
        Me.ColorEdit2.Name = "ColorEdit2"
        Me.ColorEdit2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ColorEdit2.Size = New System.Drawing.Size(59, 20)
        Me.ColorEdit2.TabIndex = 15
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(14, 87)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(64, 13)
        Me.Label2.TabIndex = 14
        Me.Label2.Text = "Color Fondo"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(14, 65)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(58, 13)
        Me.Label1.TabIndex = 13
        Me.Label1.Text = "Color Letra"
        '
        'ColorEdit1
        '
        Me.ColorEdit1.EditValue = System.Drawing.Color.Empty
        Me.ColorEdit1.Location = New System.Drawing.Point(81, 61)
        Me.ColorEdit1.Name = "ColorEdit1"
        Me.ColorEdit1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ColorEdit1.Size = New System.Drawing.Size(59, 20)
        Me.ColorEdit1.TabIndex = 12
        '
        'RadioButton5
        '
        Me.RadioButton5.AutoSize = True
        Me.RadioButton5.Location = New System.Drawing.Point(17, 38)
        Me.RadioButton5.Name = "RadioButton5"
        Me.RadioButton5.Size = New System.Drawing.Size(110, 17)
        Me.RadioButton5.TabIndex = 11
        Me.RadioButton5.Text = "Modificar Tamaño"
        Me.RadioButton5.UseVisualStyleBackColor = True
        '
        'RadioButton9
        '
        Me.RadioButton9.AutoSize = True
        Me.RadioButton9.Location = New System.Drawing.Point(17, 17)
        Me.RadioButton9.Name = "RadioButton9"
        Me.RadioButton9.Size = New System.Drawing.Size(55, 17)
        Me.RadioButton9.TabIndex = 10
        Me.RadioButton9.Text = "Mover"
        Me.RadioButton9.UseVisualStyleBackColor = True
        '
        'SimpleButton4
        '
        Me.SimpleButton4.Appearance.BackColor = System.Drawing.Color.Black
        Me.SimpleButton4.Appearance.BackColor2 = System.Drawing.Color.Gainsboro
        Me.SimpleButton4.Appearance.ForeColor = System.Drawing.Color.White
        Me.SimpleButton4.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.SimpleButton4.Appearance.Options.UseBackColor = True
        Me.SimpleButton4.Appearance.Options.UseForeColor = True
        Me.SimpleButton4.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.SimpleButton4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SimpleButton4.Location = New System.Drawing.Point(771, 608)
        Me.SimpleButton4.Name = "SimpleButton4"
        Me.SimpleButton4.Size = New System.Drawing.Size(154, 21)
        Me.SimpleButton4.TabIndex = 20
        Me.SimpleButton4.Text = "IMPRIMIR"
        Me.SimpleButton4.ToolTip = "Imprimir el Folleto Publicitario"
        '
        'SimpleButton3
        '
        Me.SimpleButton3.Appearance.BackColor = System.Drawing.Color.Black
        Me.SimpleButton3.Appearance.BackColor2 = System.Drawing.Color.Gainsboro
        Me.SimpleButton3.Appearance.ForeColor = System.Drawing.Color.White
        Me.SimpleButton3.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.SimpleButton3.Appearance.Options.UseBackColor = True
        Me.SimpleButton3.Appearance.Options.UseForeColor = True
        Me.SimpleButton3.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.SimpleButton3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SimpleButton3.Location = New System.Drawing.Point(771, 632)
        Me.SimpleButton3.Name = "SimpleButton3"
        Me.SimpleButton3.Size = New System.Drawing.Size(154, 21)
        Me.SimpleButton3.TabIndex = 19
        Me.SimpleButton3.Text = "GUARDAR"
        Me.SimpleButton3.ToolTip = "Guardar el Folleto Publicitario"
        '
        'Group_HerramientasOtras
        '
        Me.Group_HerramientasOtras.Controls.Add(Me.SimpleButton1)
        Me.Group_HerramientasOtras.Controls.Add(Me.Combo_ColorBarraVenta)
        Me.Group_HerramientasOtras.Controls.Add(Me.RadioButton6)
        Me.Group_HerramientasOtras.Controls.Add(Me.RadioButton7)
        Me.Group_HerramientasOtras.Location = New System.Drawing.Point(940, 330)
        Me.Group_HerramientasOtras.Name = "Group_HerramientasOtras"
        Me.Group_HerramientasOtras.Size = New System.Drawing.Size(158, 123)
        Me.Group_HerramientasOtras.TabIndex = 16
        Me.Group_HerramientasOtras.TabStop = False
        Me.Group_HerramientasOtras.Text = "Otras Herramientas"
        Me.Group_HerramientasOtras.Visible = False
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Appearance.BackColor = System.Drawing.Color.Black
        Me.SimpleButton1.Appearance.BackColor2 = System.Drawing.Color.Gainsboro
        Me.SimpleButton1.Appearance.ForeColor = System.Drawing.Color.White
        Me.SimpleButton1.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.SimpleButton1.Appearance.Options.UseBackColor = True
        Me.SimpleButton1.Appearance.Options.UseForeColor = True
        Me.SimpleButton1.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.SimpleButton1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SimpleButton1.Location = New System.Drawing.Point(17, 94)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(124, 21)
        Me.SimpleButton1.TabIndex = 16
        Me.SimpleButton1.Text = "Cerrar"
        '
        'Combo_ColorBarraVenta
        '
        Me.Combo_ColorBarraVenta.FormattingEnabled = True
        Me.Combo_ColorBarraVenta.Location = New System.Drawing.Point(17, 67)
        Me.Combo_ColorBarraVenta.Name = "Combo_ColorBarraVenta"
        Me.Combo_ColorBarraVenta.Size = New System.Drawing.Size(123, 21)
        Me.Combo_ColorBarraVenta.TabIndex = 9
        '
        'RadioButton6
        '
        Me.RadioButton6.AutoSize = True
        Me.RadioButton6.Location = New System.Drawing.Point(20, 41)
        Me.RadioButton6.Name = "RadioButton6"
        Me.RadioButton6.Size = New System.Drawing.Size(110, 17)
        Me.RadioButton6.TabIndex = 8
        Me.RadioButton6.Text = "Modificar Tamaño"
        Me.RadioButton6.UseVisualStyleBackColor = True
        '
        'RadioButton7
        '
        Me.RadioButton7.AutoSize = True
        Me.RadioButton7.Location = New System.Drawing.Point(20, 20)
        Me.RadioButton7.Name = "RadioButton7"
        Me.RadioButton7.Size = New System.Drawing.Size(55, 17)
        Me.RadioButton7.TabIndex = 7
        Me.RadioButton7.Text = "Mover"
        Me.RadioButton7.UseVisualStyleBackColor = True
        '
        'PictureBox5
        '
        Me.PictureBox5.Image = CType(resources.GetObject("PictureBox5.Image"), System.Drawing.Image)
        Me.PictureBox5.Location = New System.Drawing.Point(768, 3)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(25, 25)
        Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox5.TabIndex = 14
        Me.PictureBox5.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(768, 334)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(25, 25)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 9
        Me.PictureBox1.TabStop = False
        '
        'Group_HerramientasImagenes
        '
        Me.Group_HerramientasImagenes.Controls.Add(Me.SimpleButton5)
        Me.Group_HerramientasImagenes.Controls.Add(Me.Button_CerrarInmueble)
        Me.Group_HerramientasImagenes.Controls.Add(Me.RadioButton4)
        Me.Group_HerramientasImagenes.Controls.Add(Me.RadioButton3)
        Me.Group_HerramientasImagenes.Controls.Add(Me.RadioButton2)
        Me.Group_HerramientasImagenes.Location = New System.Drawing.Point(903, 400)
        Me.Group_HerramientasImagenes.Name = "Group_HerramientasImagenes"
        Me.Group_HerramientasImagenes.Size = New System.Drawing.Size(158, 147)
        Me.Group_HerramientasImagenes.TabIndex = 15
        Me.Group_HerramientasImagenes.TabStop = False
        Me.Group_HerramientasImagenes.Text = "Herramienta Imagen"
        Me.Group_HerramientasImagenes.Visible = False
        '
        'SimpleButton5
        '
        Me.SimpleButton5.Appearance.BackColor = System.Drawing.Color.Black
        Me.SimpleButton5.Appearance.BackColor2 = System.Drawing.Color.Gainsboro
        Me.SimpleButton5.Appearance.ForeColor = System.Drawing.Color.White
        Me.SimpleButton5.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.SimpleButton5.Appearance.Options.UseBackColor = True
        Me.SimpleButton5.Appearance.Options.UseForeColor = True
        Me.SimpleButton5.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.SimpleButton5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SimpleButton5.Location = New System.Drawing.Point(18, 92)
        Me.SimpleButton5.Name = "SimpleButton5"
        Me.SimpleButton5.Size = New System.Drawing.Size(123, 21)
        Me.SimpleButton5.TabIndex = 16
        Me.SimpleButton5.Text = "Añadir Foto"
        '
        'Button_CerrarInmueble
        '
        Me.Button_CerrarInmueble.Appearance.BackColor = System.Drawing.Color.Black
        Me.Button_CerrarInmueble.Appearance.BackColor2 = System.Drawing.Color.Gainsboro
        Me.Button_CerrarInmueble.Appearance.ForeColor = System.Drawing.Color.White
        Me.Button_CerrarInmueble.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.Button_CerrarInmueble.Appearance.Options.UseBackColor = True
        Me.Button_CerrarInmueble.Appearance.Options.UseForeColor = True
        Me.Button_CerrarInmueble.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.Button_CerrarInmueble.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_CerrarInmueble.Location = New System.Drawing.Point(18, 120)
        Me.Button_CerrarInmueble.Name = "Button_CerrarInmueble"
        Me.Button_CerrarInmueble.Size = New System.Drawing.Size(123, 21)
        Me.Button_CerrarInmueble.TabIndex = 15
        Me.Button_CerrarInmueble.Text = "Cerrar"
        '
        'RadioButton4
        '
        Me.RadioButton4.AutoSize = True
        Me.RadioButton4.Location = New System.Drawing.Point(18, 64)
        Me.RadioButton4.Name = "RadioButton4"
        Me.RadioButton4.Size = New System.Drawing.Size(77, 17)
        Me.RadioButton4.TabIndex = 5
        Me.RadioButton4.Text = "Quitar Foto"
        Me.RadioButton4.UseVisualStyleBackColor = True
        '
        'RadioButton3
        '
        Me.RadioButton3.AutoSize = True
        Me.RadioButton3.Location = New System.Drawing.Point(18, 43)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(110, 17)
        Me.RadioButton3.TabIndex = 2
        Me.RadioButton3.Text = "Modificar Tamaño"
        Me.RadioButton3.UseVisualStyleBackColor = True
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Location = New System.Drawing.Point(18, 22)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(55, 17)
        Me.RadioButton2.TabIndex = 1
        Me.RadioButton2.Text = "Mover"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'ProgressBarControl1
        '
        Me.ProgressBarControl1.Location = New System.Drawing.Point(768, 371)
        Me.ProgressBarControl1.Name = "ProgressBarControl1"
        Me.ProgressBarControl1.Size = New System.Drawing.Size(154, 14)
        Me.ProgressBarControl1.TabIndex = 13
        '
        'Picture_04
        '
        Me.Picture_04.Image = CType(resources.GetObject("Picture_04.Image"), System.Drawing.Image)
        Me.Picture_04.Location = New System.Drawing.Point(799, 275)
        Me.Picture_04.Name = "Picture_04"
        Me.Picture_04.Size = New System.Drawing.Size(112, 84)
        Me.Picture_04.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Picture_04.TabIndex = 10
        Me.Picture_04.TabStop = False
        '
        'Picture_01
        '
        Me.Picture_01.Image = CType(resources.GetObject("Picture_01.Image"), System.Drawing.Image)
        Me.Picture_01.InitialImage = CType(resources.GetObject("Picture_01.InitialImage"), System.Drawing.Image)
        Me.Picture_01.Location = New System.Drawing.Point(799, 5)
        Me.Picture_01.Name = "Picture_01"
        Me.Picture_01.Size = New System.Drawing.Size(112, 84)
        Me.Picture_01.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Picture_01.TabIndex = 7
        Me.Picture_01.TabStop = False
        '
        'Picture_03
        '
        Me.Picture_03.Image = CType(resources.GetObject("Picture_03.Image"), System.Drawing.Image)
        Me.Picture_03.Location = New System.Drawing.Point(799, 185)
        Me.Picture_03.Name = "Picture_03"
        Me.Picture_03.Size = New System.Drawing.Size(112, 84)
        Me.Picture_03.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Picture_03.TabIndex = 9
        Me.Picture_03.TabStop = False
        '
        'Picture_02
        '
        Me.Picture_02.Image = CType(resources.GetObject("Picture_02.Image"), System.Drawing.Image)
        Me.Picture_02.Location = New System.Drawing.Point(799, 95)
        Me.Picture_02.Name = "Picture_02"
        Me.Picture_02.Size = New System.Drawing.Size(112, 84)
        Me.Picture_02.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Picture_02.TabIndex = 8
        Me.Picture_02.TabStop = False
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.White
        Me.Panel2.Controls.Add(Me.Picture_Foto06)
        Me.Panel2.Controls.Add(Me.Picture_Foto05)
        Me.Panel2.Controls.Add(Me.Picture_Foto04)
        Me.Panel2.Controls.Add(Me.Picture_Foto03)
        Me.Panel2.Controls.Add(Me.Picture_Foto02)
        Me.Panel2.Controls.Add(Me.Button2)
        Me.Panel2.Controls.Add(Me.Button1)
        Me.Panel2.Controls.Add(Me.Labe_Consumo)
        Me.Panel2.Controls.Add(Me.Label_Emisiones)
        Me.Panel2.Controls.Add(Me.Label_Calificacion)
        Me.Panel2.Controls.Add(Me.Label_CuartosdeAseo_Value)
        Me.Panel2.Controls.Add(Me.Label_CuartosdeBaño_Value)
        Me.Panel2.Controls.Add(Me.Label_Habitaciones_Value)
        Me.Panel2.Controls.Add(Me.Label_MetrosConstruidos_Value)
        Me.Panel2.Controls.Add(Me.Label_Zona_Value)
        Me.Panel2.Controls.Add(Me.Label_CuartosdeAseo)
        Me.Panel2.Controls.Add(Me.Label_CuartosdeBaño)
        Me.Panel2.Controls.Add(Me.Label_Habitaciones)
        Me.Panel2.Controls.Add(Me.Label_MetrosConstruidos)
        Me.Panel2.Controls.Add(Me.Label_Zona)
        Me.Panel2.Controls.Add(Me.Label_Caracteristicas)
        Me.Panel2.Controls.Add(Me.PictureBox_EscalaEnergetica)
        Me.Panel2.Controls.Add(Me.Label_ReferenciaInmobiliaria)
        Me.Panel2.Controls.Add(Me.Label_TipoInmuebleImporte)
        Me.Panel2.Controls.Add(Me.Picture_VentaAlquiler)
        Me.Panel2.Controls.Add(Me.Picture_Foto01)
        Me.Panel2.Controls.Add(Me.Label_CodigoPoblacion)
        Me.Panel2.Controls.Add(Me.Label_TelefonoEmail)
        Me.Panel2.Controls.Add(Me.Label_DireccionInmobiliaria)
        Me.Panel2.Controls.Add(Me.Label_NombreInmobiliaria)
        Me.Panel2.Controls.Add(Me.Picture_LogoCliente)
        Me.Panel2.Controls.Add(Me.LabelControl_TituloExplicacion)
        Me.Panel2.Controls.Add(Me.LabelControl_ExplicacionGeneral)
        Me.Panel2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2.Location = New System.Drawing.Point(12, 33)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(750, 1060)
        Me.Panel2.TabIndex = 5
        '
        'Picture_Foto06
        '
        Me.Picture_Foto06.BackColor = System.Drawing.Color.Transparent
        Me.Picture_Foto06.Cursor = System.Windows.Forms.Cursors.Default
        Me.Picture_Foto06.Image = CType(resources.GetObject("Picture_Foto06.Image"), System.Drawing.Image)
        Me.Picture_Foto06.Location = New System.Drawing.Point(13, 573)
        Me.Picture_Foto06.Name = "Picture_Foto06"
        Me.Picture_Foto06.Size = New System.Drawing.Size(163, 113)
        Me.Picture_Foto06.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Picture_Foto06.TabIndex = 55
        Me.Picture_Foto06.TabStop = False
        Me.Picture_Foto06.Visible = False
        '
        'Picture_Foto05
        '
        Me.Picture_Foto05.BackColor = System.Drawing.Color.Transparent
        Me.Picture_Foto05.Cursor = System.Windows.Forms.Cursors.Default
        Me.Picture_Foto05.Image = CType(resources.GetObject("Picture_Foto05.Image"), System.Drawing.Image)
        Me.Picture_Foto05.Location = New System.Drawing.Point(13, 454)
        Me.Picture_Foto05.Name = "Picture_Foto05"
        Me.Picture_Foto05.Size = New System.Drawing.Size(163, 113)
        Me.Picture_Foto05.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Picture_Foto05.TabIndex = 54
        Me.Picture_Foto05.TabStop = False
        Me.Picture_Foto05.Visible = False
        '
        'Picture_Foto04
        '
        Me.Picture_Foto04.BackColor = System.Drawing.Color.Transparent
        Me.Picture_Foto04.Cursor = System.Windows.Forms.Cursors.Default
        Me.Picture_Foto04.Image = CType(resources.GetObject("Picture_Foto04.Image"), System.Drawing.Image)
        Me.Picture_Foto04.Location = New System.Drawing.Point(611, 550)
        Me.Picture_Foto04.Name = "Picture_Foto04"
        Me.Picture_Foto04.Size = New System.Drawing.Size(296, 230)
        Me.Picture_Foto04.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Picture_Foto04.TabIndex = 53
        Me.Picture_Foto04.TabStop = False
        Me.Picture_Foto04.Visible = False
        '
        'Picture_Foto03
        '
        Me.Picture_Foto03.BackColor = System.Drawing.Color.Transparent
        Me.Picture_Foto03.Cursor = System.Windows.Forms.Cursors.Default
        Me.Picture_Foto03.Image = CType(resources.GetObject("Picture_Foto03.Image"), System.Drawing.Image)
        Me.Picture_Foto03.Location = New System.Drawing.Point(573, 475)
        Me.Picture_Foto03.Name = "Picture_Foto03"
        Me.Picture_Foto03.Size = New System.Drawing.Size(296, 230)
        Me.Picture_Foto03.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Picture_Foto03.TabIndex = 52
        Me.Picture_Foto03.TabStop = False
        Me.Picture_Foto03.Visible = False
        '
        'Picture_Foto02
        '
        Me.Picture_Foto02.BackColor = System.Drawing.Color.Transparent
        Me.Picture_Foto02.Cursor = System.Windows.Forms.Cursors.Default
        Me.Picture_Foto02.Image = CType(resources.GetObject("Picture_Foto02.Image"), System.Drawing.Image)
        Me.Picture_Foto02.Location = New System.Drawing.Point(589, 268)
        Me.Picture_Foto02.Name = "Picture_Foto02"
        Me.Picture_Foto02.Size = New System.Drawing.Size(296, 230)
        Me.Picture_Foto02.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Picture_Foto02.TabIndex = 51
        Me.Picture_Foto02.TabStop = False
        Me.Picture_Foto02.Visible = False
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(-11, 787)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(161, 23)
        Me.Button2.TabIndex = 7
        Me.Button2.Text = "Guardar Modelo 02"
        Me.Button2.UseVisualStyleBackColor = True
        Me.Button2.Visible = False
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(-13, 780)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(161, 23)
        Me.Button1.TabIndex = 6
        Me.Button1.Text = "Guardar Modelo 01"
        Me.Button1.UseVisualStyleBackColor = True
        Me.Button1.Visible = False
        '
        'Labe_Consumo
        '
        Me.Labe_Consumo.Appearance.BorderColor = System.Drawing.Color.LightGray
        Me.Labe_Consumo.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Labe_Consumo.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.Labe_Consumo.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.Labe_Consumo.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.Labe_Consumo.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.Labe_Consumo.Cursor = System.Windows.Forms.Cursors.Default
        Me.Labe_Consumo.Location = New System.Drawing.Point(602, 822)
        Me.Labe_Consumo.Name = "Labe_Consumo"
        Me.Labe_Consumo.Size = New System.Drawing.Size(60, 16)
        Me.Labe_Consumo.TabIndex = 50
        Me.Labe_Consumo.Text = "###,##"
        '
        'Label_Emisiones
        '
        Me.Label_Emisiones.Appearance.BorderColor = System.Drawing.Color.LightGray
        Me.Label_Emisiones.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label_Emisiones.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.Label_Emisiones.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.Label_Emisiones.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.Label_Emisiones.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.Label_Emisiones.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label_Emisiones.Location = New System.Drawing.Point(534, 822)
        Me.Label_Emisiones.Name = "Label_Emisiones"
        Me.Label_Emisiones.Size = New System.Drawing.Size(60, 16)
        Me.Label_Emisiones.TabIndex = 49
        Me.Label_Emisiones.Text = "###,##"
        '
        'Label_Calificacion
        '
        Me.Label_Calificacion.Appearance.BorderColor = System.Drawing.Color.LightGray
        Me.Label_Calificacion.Appearance.Font = New System.Drawing.Font("Tahoma", 16.0!, System.Drawing.FontStyle.Bold)
        Me.Label_Calificacion.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.Label_Calificacion.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.Label_Calificacion.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.Label_Calificacion.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.Label_Calificacion.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label_Calificacion.Location = New System.Drawing.Point(509, 822)
        Me.Label_Calificacion.Name = "Label_Calificacion"
        Me.Label_Calificacion.Size = New System.Drawing.Size(16, 16)
        Me.Label_Calificacion.TabIndex = 48
        Me.Label_Calificacion.Text = "*"
        '
        'Label_CuartosdeAseo_Value
        '
        Me.Label_CuartosdeAseo_Value.Appearance.BackColor = System.Drawing.Color.White
        Me.Label_CuartosdeAseo_Value.Appearance.BorderColor = System.Drawing.Color.LightGray
        Me.Label_CuartosdeAseo_Value.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label_CuartosdeAseo_Value.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.Label_CuartosdeAseo_Value.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.Label_CuartosdeAseo_Value.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.Label_CuartosdeAseo_Value.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.Label_CuartosdeAseo_Value.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label_CuartosdeAseo_Value.Location = New System.Drawing.Point(230, 941)
        Me.Label_CuartosdeAseo_Value.Name = "Label_CuartosdeAseo_Value"
        Me.Label_CuartosdeAseo_Value.Size = New System.Drawing.Size(160, 18)
        Me.Label_CuartosdeAseo_Value.TabIndex = 47
        Me.Label_CuartosdeAseo_Value.Text = "Núm. Cuartos de Aseo"
        '
        'Label_CuartosdeBaño_Value
        '
        Me.Label_CuartosdeBaño_Value.Appearance.BackColor = System.Drawing.Color.White
        Me.Label_CuartosdeBaño_Value.Appearance.BorderColor = System.Drawing.Color.LightGray
        Me.Label_CuartosdeBaño_Value.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label_CuartosdeBaño_Value.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.Label_CuartosdeBaño_Value.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.Label_CuartosdeBaño_Value.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.Label_CuartosdeBaño_Value.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.Label_CuartosdeBaño_Value.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label_CuartosdeBaño_Value.Location = New System.Drawing.Point(230, 919)
        Me.Label_CuartosdeBaño_Value.Name = "Label_CuartosdeBaño_Value"
        Me.Label_CuartosdeBaño_Value.Size = New System.Drawing.Size(160, 18)
        Me.Label_CuartosdeBaño_Value.TabIndex = 46
        Me.Label_CuartosdeBaño_Value.Text = "Núm. Cuartos de Baño"
        '
        'Label_Habitaciones_Value
        '
        Me.Label_Habitaciones_Value.Appearance.BackColor = System.Drawing.Color.White
        Me.Label_Habitaciones_Value.Appearance.BorderColor = System.Drawing.Color.LightGray
        Me.Label_Habitaciones_Value.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label_Habitaciones_Value.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.Label_Habitaciones_Value.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.Label_Habitaciones_Value.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.Label_Habitaciones_Value.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.Label_Habitaciones_Value.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label_Habitaciones_Value.Location = New System.Drawing.Point(230, 898)
        Me.Label_Habitaciones_Value.Name = "Label_Habitaciones_Value"
        Me.Label_Habitaciones_Value.Size = New System.Drawing.Size(160, 18)
        Me.Label_Habitaciones_Value.TabIndex = 45
        Me.Label_Habitaciones_Value.Text = "Núm. Habitaciones"
        '
        'Label_MetrosConstruidos_Value
        '
        Me.Label_MetrosConstruidos_Value.Appearance.BackColor = System.Drawing.Color.White
        Me.Label_MetrosConstruidos_Value.Appearance.BorderColor = System.Drawing.Color.LightGray
        Me.Label_MetrosConstruidos_Value.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label_MetrosConstruidos_Value.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.Label_MetrosConstruidos_Value.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.Label_MetrosConstruidos_Value.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.Label_MetrosConstruidos_Value.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.Label_MetrosConstruidos_Value.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label_MetrosConstruidos_Value.Location = New System.Drawing.Point(230, 874)
        Me.Label_MetrosConstruidos_Value.Name = "Label_MetrosConstruidos_Value"
        Me.Label_MetrosConstruidos_Value.Size = New System.Drawing.Size(160, 18)
        Me.Label_MetrosConstruidos_Value.TabIndex = 44
        Me.Label_MetrosConstruidos_Value.Text = "Metros Construidos"
        '
        'Label_Zona_Value
        '
        Me.Label_Zona_Value.Appearance.BackColor = System.Drawing.Color.White
        Me.Label_Zona_Value.Appearance.BorderColor = System.Drawing.Color.LightGray
        Me.Label_Zona_Value.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label_Zona_Value.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.Label_Zona_Value.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.Label_Zona_Value.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.Label_Zona_Value.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.Label_Zona_Value.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label_Zona_Value.Location = New System.Drawing.Point(122, 851)
        Me.Label_Zona_Value.Name = "Label_Zona_Value"
        Me.Label_Zona_Value.Size = New System.Drawing.Size(268, 18)
        Me.Label_Zona_Value.TabIndex = 43
        Me.Label_Zona_Value.Text = "Zona"
        '
        'Label_CuartosdeAseo
        '
        Me.Label_CuartosdeAseo.Appearance.BackColor = System.Drawing.Color.White
        Me.Label_CuartosdeAseo.Appearance.BorderColor = System.Drawing.Color.LightGray
        Me.Label_CuartosdeAseo.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label_CuartosdeAseo.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.Label_CuartosdeAseo.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.Label_CuartosdeAseo.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.Label_CuartosdeAseo.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.Label_CuartosdeAseo.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label_CuartosdeAseo.Location = New System.Drawing.Point(65, 943)
        Me.Label_CuartosdeAseo.Name = "Label_CuartosdeAseo"
        Me.Label_CuartosdeAseo.Size = New System.Drawing.Size(160, 18)
        Me.Label_CuartosdeAseo.TabIndex = 42
        Me.Label_CuartosdeAseo.Text = "Núm. Cuartos de Aseo"
        '
        'Label_CuartosdeBaño
        '
        Me.Label_CuartosdeBaño.Appearance.BackColor = System.Drawing.Color.White
        Me.Label_CuartosdeBaño.Appearance.BorderColor = System.Drawing.Color.LightGray
        Me.Label_CuartosdeBaño.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label_CuartosdeBaño.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.Label_CuartosdeBaño.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.Label_CuartosdeBaño.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.Label_CuartosdeBaño.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.Label_CuartosdeBaño.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label_CuartosdeBaño.Location = New System.Drawing.Point(65, 920)
        Me.Label_CuartosdeBaño.Name = "Label_CuartosdeBaño"
        Me.Label_CuartosdeBaño.Size = New System.Drawing.Size(160, 18)
        Me.Label_CuartosdeBaño.TabIndex = 41
        Me.Label_CuartosdeBaño.Text = "Núm. Cuartos de Baño"
        '
        'Label_Habitaciones
        '
        Me.Label_Habitaciones.Appearance.BackColor = System.Drawing.Color.White
        Me.Label_Habitaciones.Appearance.BorderColor = System.Drawing.Color.LightGray
        Me.Label_Habitaciones.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label_Habitaciones.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.Label_Habitaciones.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.Label_Habitaciones.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.Label_Habitaciones.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.Label_Habitaciones.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label_Habitaciones.Location = New System.Drawing.Point(65, 897)
        Me.Label_Habitaciones.Name = "Label_Habitaciones"
        Me.Label_Habitaciones.Size = New System.Drawing.Size(160, 18)
        Me.Label_Habitaciones.TabIndex = 40
        Me.Label_Habitaciones.Text = "Núm. Habitaciones"
        '
        'Label_MetrosConstruidos
        '
        Me.Label_MetrosConstruidos.Appearance.BackColor = System.Drawing.Color.White
        Me.Label_MetrosConstruidos.Appearance.BorderColor = System.Drawing.Color.LightGray
        Me.Label_MetrosConstruidos.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label_MetrosConstruidos.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.Label_MetrosConstruidos.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.Label_MetrosConstruidos.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.Label_MetrosConstruidos.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.Label_MetrosConstruidos.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label_MetrosConstruidos.Location = New System.Drawing.Point(65, 874)
        Me.Label_MetrosConstruidos.Name = "Label_MetrosConstruidos"
        Me.Label_MetrosConstruidos.Size = New System.Drawing.Size(160, 18)
        Me.Label_MetrosConstruidos.TabIndex = 39
        Me.Label_MetrosConstruidos.Text = "Metros Construidos"
        '
        'Label_Zona
        '
        Me.Label_Zona.Appearance.BackColor = System.Drawing.Color.White
        Me.Label_Zona.Appearance.BorderColor = System.Drawing.Color.LightGray
        Me.Label_Zona.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label_Zona.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.Label_Zona.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.Label_Zona.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.Label_Zona.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.Label_Zona.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label_Zona.Location = New System.Drawing.Point(65, 851)
        Me.Label_Zona.Name = "Label_Zona"
        Me.Label_Zona.Size = New System.Drawing.Size(63, 18)
        Me.Label_Zona.TabIndex = 38
        Me.Label_Zona.Text = "Zona :"
        '
        'Label_Caracteristicas
        '
        Me.Label_Caracteristicas.Appearance.BackColor = System.Drawing.Color.White
        Me.Label_Caracteristicas.Appearance.BorderColor = System.Drawing.Color.LightGray
        Me.Label_Caracteristicas.Appearance.Font = New System.Drawing.Font("Tahoma", 14.0!, System.Drawing.FontStyle.Bold)
        Me.Label_Caracteristicas.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.Label_Caracteristicas.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.Label_Caracteristicas.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.Label_Caracteristicas.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.Label_Caracteristicas.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label_Caracteristicas.Location = New System.Drawing.Point(65, 809)
        Me.Label_Caracteristicas.Name = "Label_Caracteristicas"
        Me.Label_Caracteristicas.Size = New System.Drawing.Size(186, 25)
        Me.Label_Caracteristicas.TabIndex = 36
        Me.Label_Caracteristicas.Text = "Características :"
        '
        'PictureBox_EscalaEnergetica
        '
        Me.PictureBox_EscalaEnergetica.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureBox_EscalaEnergetica.Image = CType(resources.GetObject("PictureBox_EscalaEnergetica.Image"), System.Drawing.Image)
        Me.PictureBox_EscalaEnergetica.Location = New System.Drawing.Point(396, 797)
        Me.PictureBox_EscalaEnergetica.Name = "PictureBox_EscalaEnergetica"
        Me.PictureBox_EscalaEnergetica.Size = New System.Drawing.Size(271, 176)
        Me.PictureBox_EscalaEnergetica.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox_EscalaEnergetica.TabIndex = 35
        Me.PictureBox_EscalaEnergetica.TabStop = False
        '
        'Label_ReferenciaInmobiliaria
        '
        Me.Label_ReferenciaInmobiliaria.Appearance.BackColor = System.Drawing.Color.White
        Me.Label_ReferenciaInmobiliaria.Appearance.BorderColor = System.Drawing.Color.LightGray
        Me.Label_ReferenciaInmobiliaria.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label_ReferenciaInmobiliaria.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.Label_ReferenciaInmobiliaria.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.Label_ReferenciaInmobiliaria.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.Label_ReferenciaInmobiliaria.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.Label_ReferenciaInmobiliaria.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label_ReferenciaInmobiliaria.Location = New System.Drawing.Point(65, 760)
        Me.Label_ReferenciaInmobiliaria.Name = "Label_ReferenciaInmobiliaria"
        Me.Label_ReferenciaInmobiliaria.Size = New System.Drawing.Size(604, 20)
        Me.Label_ReferenciaInmobiliaria.TabIndex = 32
        Me.Label_ReferenciaInmobiliaria.Text = "Referencia : 0000000000000000"
        '
        'Label_TipoInmuebleImporte
        '
        Me.Label_TipoInmuebleImporte.Appearance.BackColor = System.Drawing.Color.White
        Me.Label_TipoInmuebleImporte.Appearance.BorderColor = System.Drawing.Color.LightGray
        Me.Label_TipoInmuebleImporte.Appearance.Font = New System.Drawing.Font("Tahoma", 20.0!, System.Drawing.FontStyle.Bold)
        Me.Label_TipoInmuebleImporte.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.Label_TipoInmuebleImporte.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.Label_TipoInmuebleImporte.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.Label_TipoInmuebleImporte.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.Label_TipoInmuebleImporte.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label_TipoInmuebleImporte.Location = New System.Drawing.Point(52, 716)
        Me.Label_TipoInmuebleImporte.Name = "Label_TipoInmuebleImporte"
        Me.Label_TipoInmuebleImporte.Size = New System.Drawing.Size(617, 38)
        Me.Label_TipoInmuebleImporte.TabIndex = 31
        Me.Label_TipoInmuebleImporte.Text = "TIPO DE INMUEBLE  :    000.000,00 Euros"
        '
        'Picture_VentaAlquiler
        '
        Me.Picture_VentaAlquiler.Cursor = System.Windows.Forms.Cursors.Default
        Me.Picture_VentaAlquiler.Image = CType(resources.GetObject("Picture_VentaAlquiler.Image"), System.Drawing.Image)
        Me.Picture_VentaAlquiler.Location = New System.Drawing.Point(65, 188)
        Me.Picture_VentaAlquiler.Name = "Picture_VentaAlquiler"
        Me.Picture_VentaAlquiler.Size = New System.Drawing.Size(602, 42)
        Me.Picture_VentaAlquiler.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Picture_VentaAlquiler.TabIndex = 30
        Me.Picture_VentaAlquiler.TabStop = False
        '
        'Picture_Foto01
        '
        Me.Picture_Foto01.BackColor = System.Drawing.Color.Transparent
        Me.Picture_Foto01.Cursor = System.Windows.Forms.Cursors.Default
        Me.Picture_Foto01.Image = CType(resources.GetObject("Picture_Foto01.Image"), System.Drawing.Image)
        Me.Picture_Foto01.Location = New System.Drawing.Point(65, 239)
        Me.Picture_Foto01.Name = "Picture_Foto01"
        Me.Picture_Foto01.Size = New System.Drawing.Size(602, 353)
        Me.Picture_Foto01.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Picture_Foto01.TabIndex = 29
        Me.Picture_Foto01.TabStop = False
        '
        'Label_CodigoPoblacion
        '
        Me.Label_CodigoPoblacion.Appearance.BackColor = System.Drawing.Color.White
        Me.Label_CodigoPoblacion.Appearance.BorderColor = System.Drawing.Color.LightGray
        Me.Label_CodigoPoblacion.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label_CodigoPoblacion.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.Label_CodigoPoblacion.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.Label_CodigoPoblacion.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.Label_CodigoPoblacion.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.Label_CodigoPoblacion.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label_CodigoPoblacion.Location = New System.Drawing.Point(339, 137)
        Me.Label_CodigoPoblacion.Name = "Label_CodigoPoblacion"
        Me.Label_CodigoPoblacion.Size = New System.Drawing.Size(330, 20)
        Me.Label_CodigoPoblacion.TabIndex = 28
        Me.Label_CodigoPoblacion.Text = "Código Postal y Población"
        '
        'Label_TelefonoEmail
        '
        Me.Label_TelefonoEmail.Appearance.BackColor = System.Drawing.Color.White
        Me.Label_TelefonoEmail.Appearance.BorderColor = System.Drawing.Color.LightGray
        Me.Label_TelefonoEmail.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label_TelefonoEmail.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.Label_TelefonoEmail.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.Label_TelefonoEmail.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.Label_TelefonoEmail.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.Label_TelefonoEmail.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label_TelefonoEmail.Location = New System.Drawing.Point(339, 111)
        Me.Label_TelefonoEmail.Name = "Label_TelefonoEmail"
        Me.Label_TelefonoEmail.Size = New System.Drawing.Size(330, 20)
        Me.Label_TelefonoEmail.TabIndex = 27
        Me.Label_TelefonoEmail.Text = "Teéfono y eMail"
        '
        'Label_DireccionInmobiliaria
        '
        Me.Label_DireccionInmobiliaria.Appearance.BackColor = System.Drawing.Color.White
        Me.Label_DireccionInmobiliaria.Appearance.BorderColor = System.Drawing.Color.LightGray
        Me.Label_DireccionInmobiliaria.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label_DireccionInmobiliaria.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.Label_DireccionInmobiliaria.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.Label_DireccionInmobiliaria.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.Label_DireccionInmobiliaria.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.Label_DireccionInmobiliaria.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label_DireccionInmobiliaria.Location = New System.Drawing.Point(339, 85)
        Me.Label_DireccionInmobiliaria.Name = "Label_DireccionInmobiliaria"
        Me.Label_DireccionInmobiliaria.Size = New System.Drawing.Size(330, 20)
        Me.Label_DireccionInmobiliaria.TabIndex = 26
        Me.Label_DireccionInmobiliaria.Text = "Dirección de la Inmobiliaria"
        '
        'Label_NombreInmobiliaria
        '
        Me.Label_NombreInmobiliaria.Appearance.BackColor = System.Drawing.Color.White
        Me.Label_NombreInmobiliaria.Appearance.BorderColor = System.Drawing.Color.LightGray
        Me.Label_NombreInmobiliaria.Appearance.Font = New System.Drawing.Font("Tahoma", 20.0!, System.Drawing.FontStyle.Bold)
        Me.Label_NombreInmobiliaria.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.Label_NombreInmobiliaria.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.Label_NombreInmobiliaria.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.Label_NombreInmobiliaria.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.Label_NombreInmobiliaria.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label_NombreInmobiliaria.Location = New System.Drawing.Point(339, 50)
        Me.Label_NombreInmobiliaria.Name = "Label_NombreInmobiliaria"
        Me.Label_NombreInmobiliaria.Size = New System.Drawing.Size(330, 38)
        Me.Label_NombreInmobiliaria.TabIndex = 25
        Me.Label_NombreInmobiliaria.Text = "Su Inmobiliaria"
        '
        'Picture_LogoCliente
        '
        Me.Picture_LogoCliente.Cursor = System.Windows.Forms.Cursors.Default
        Me.Picture_LogoCliente.Image = CType(resources.GetObject("Picture_LogoCliente.Image"), System.Drawing.Image)
        Me.Picture_LogoCliente.Location = New System.Drawing.Point(52, 27)
        Me.Picture_LogoCliente.Name = "Picture_LogoCliente"
        Me.Picture_LogoCliente.Size = New System.Drawing.Size(281, 133)
        Me.Picture_LogoCliente.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Picture_LogoCliente.TabIndex = 24
        Me.Picture_LogoCliente.TabStop = False
        '
        'LabelControl_ExplicacionGeneral
        '
        Me.LabelControl_ExplicacionGeneral.Appearance.BackColor = System.Drawing.Color.White
        Me.LabelControl_ExplicacionGeneral.Appearance.BorderColor = System.Drawing.Color.LightGray
        Me.LabelControl_ExplicacionGeneral.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.LabelControl_ExplicacionGeneral.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.LabelControl_ExplicacionGeneral.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl_ExplicacionGeneral.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl_ExplicacionGeneral.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.LabelControl_ExplicacionGeneral.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelControl_ExplicacionGeneral.Location = New System.Drawing.Point(384, 14)
        Me.LabelControl_ExplicacionGeneral.Name = "LabelControl_ExplicacionGeneral"
        Me.LabelControl_ExplicacionGeneral.Size = New System.Drawing.Size(333, 14)
        Me.LabelControl_ExplicacionGeneral.TabIndex = 4
        Me.LabelControl_ExplicacionGeneral.Text = "Explicación General"
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(0, 0)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(134, 28)
        Me.Button5.TabIndex = 16
        Me.Button5.Text = "Button5"
        Me.Button5.UseVisualStyleBackColor = True
        Me.Button5.Visible = False
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(950, 684)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(161, 23)
        Me.Button3.TabIndex = 8
        Me.Button3.Text = "Guardar Modelo 03"
        Me.Button3.UseVisualStyleBackColor = True
        Me.Button3.Visible = False
        '
        'PictureBox2
        '
        Me.PictureBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(945, 12)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(88, 123)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 3
        Me.PictureBox2.TabStop = False
        '
        'PictureBox4
        '
        Me.PictureBox4.Image = CType(resources.GetObject("PictureBox4.Image"), System.Drawing.Image)
        Me.PictureBox4.Location = New System.Drawing.Point(945, 270)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(88, 123)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox4.TabIndex = 5
        Me.PictureBox4.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(946, 141)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(88, 123)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox3.TabIndex = 4
        Me.PictureBox3.TabStop = False
        '
        'ImageList1
        '
        Me.ImageList1.ColorDepth = System.Windows.Forms.ColorDepth.Depth8Bit
        Me.ImageList1.ImageSize = New System.Drawing.Size(16, 16)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        '
        'ToolTipController1
        '
        Me.ToolTipController1.AutoPopDelay = 1000
        '
        'ImageList2
        '
        Me.ImageList2.ImageStream = CType(resources.GetObject("ImageList2.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList2.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList2.Images.SetKeyName(0, "Flecha_Arriba_SinPulsar.jpg")
        Me.ImageList2.Images.SetKeyName(1, "Flecha_Arriba.jpg")
        Me.ImageList2.Images.SetKeyName(2, "Flecha_Abajo_SinPulsar.jpg")
        Me.ImageList2.Images.SetKeyName(3, "Flecha_Abajo.jpg")
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(1087, 849)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(160, 26)
        Me.Button4.TabIndex = 16
        Me.Button4.Text = "Modifica Tamaño Fichero"
        Me.Button4.UseVisualStyleBackColor = True
        Me.Button4.Visible = False
        '
        'PictureBox6
        '
        Me.PictureBox6.Image = CType(resources.GetObject("PictureBox6.Image"), System.Drawing.Image)
        Me.PictureBox6.Location = New System.Drawing.Point(946, 401)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(88, 123)
        Me.PictureBox6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox6.TabIndex = 17
        Me.PictureBox6.TabStop = False
        '
        'PictureBox7
        '
        Me.PictureBox7.Image = CType(resources.GetObject("PictureBox7.Image"), System.Drawing.Image)
        Me.PictureBox7.Location = New System.Drawing.Point(946, 530)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(88, 123)
        Me.PictureBox7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox7.TabIndex = 18
        Me.PictureBox7.TabStop = False
        '
        'Picture_Barra_RojoVenta
        '
        Me.Picture_Barra_RojoVenta.Cursor = System.Windows.Forms.Cursors.Default
        Me.Picture_Barra_RojoVenta.Image = CType(resources.GetObject("Picture_Barra_RojoVenta.Image"), System.Drawing.Image)
        Me.Picture_Barra_RojoVenta.Location = New System.Drawing.Point(1088, 62)
        Me.Picture_Barra_RojoVenta.Name = "Picture_Barra_RojoVenta"
        Me.Picture_Barra_RojoVenta.Size = New System.Drawing.Size(188, 17)
        Me.Picture_Barra_RojoVenta.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Picture_Barra_RojoVenta.TabIndex = 31
        Me.Picture_Barra_RojoVenta.TabStop = False
        Me.Picture_Barra_RojoVenta.Visible = False
        '
        'Picture_Barra_AzulVenta
        '
        Me.Picture_Barra_AzulVenta.Cursor = System.Windows.Forms.Cursors.Default
        Me.Picture_Barra_AzulVenta.Image = CType(resources.GetObject("Picture_Barra_AzulVenta.Image"), System.Drawing.Image)
        Me.Picture_Barra_AzulVenta.Location = New System.Drawing.Point(1087, 85)
        Me.Picture_Barra_AzulVenta.Name = "Picture_Barra_AzulVenta"
        Me.Picture_Barra_AzulVenta.Size = New System.Drawing.Size(188, 17)
        Me.Picture_Barra_AzulVenta.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Picture_Barra_AzulVenta.TabIndex = 32
        Me.Picture_Barra_AzulVenta.TabStop = False
        Me.Picture_Barra_AzulVenta.Visible = False
        '
        'Picture_Barra_VerdeVenta
        '
        Me.Picture_Barra_VerdeVenta.Cursor = System.Windows.Forms.Cursors.Default
        Me.Picture_Barra_VerdeVenta.Image = CType(resources.GetObject("Picture_Barra_VerdeVenta.Image"), System.Drawing.Image)
        Me.Picture_Barra_VerdeVenta.Location = New System.Drawing.Point(1087, 109)
        Me.Picture_Barra_VerdeVenta.Name = "Picture_Barra_VerdeVenta"
        Me.Picture_Barra_VerdeVenta.Size = New System.Drawing.Size(188, 17)
        Me.Picture_Barra_VerdeVenta.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Picture_Barra_VerdeVenta.TabIndex = 33
        Me.Picture_Barra_VerdeVenta.TabStop = False
        Me.Picture_Barra_VerdeVenta.Visible = False
        '
        'Picture_Barra_AmarilloVenta
        '
        Me.Picture_Barra_AmarilloVenta.Cursor = System.Windows.Forms.Cursors.Default
        Me.Picture_Barra_AmarilloVenta.Image = CType(resources.GetObject("Picture_Barra_AmarilloVenta.Image"), System.Drawing.Image)
        Me.Picture_Barra_AmarilloVenta.Location = New System.Drawing.Point(1088, 135)
        Me.Picture_Barra_AmarilloVenta.Name = "Picture_Barra_AmarilloVenta"
        Me.Picture_Barra_AmarilloVenta.Size = New System.Drawing.Size(188, 17)
        Me.Picture_Barra_AmarilloVenta.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Picture_Barra_AmarilloVenta.TabIndex = 34
        Me.Picture_Barra_AmarilloVenta.TabStop = False
        Me.Picture_Barra_AmarilloVenta.Visible = False
        '
        'Picture_Barra_NaranjaVenta
        '
        Me.Picture_Barra_NaranjaVenta.Cursor = System.Windows.Forms.Cursors.Default
        Me.Picture_Barra_NaranjaVenta.Image = CType(resources.GetObject("Picture_Barra_NaranjaVenta.Image"), System.Drawing.Image)
        Me.Picture_Barra_NaranjaVenta.Location = New System.Drawing.Point(1088, 161)
        Me.Picture_Barra_NaranjaVenta.Name = "Picture_Barra_NaranjaVenta"
        Me.Picture_Barra_NaranjaVenta.Size = New System.Drawing.Size(188, 17)
        Me.Picture_Barra_NaranjaVenta.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Picture_Barra_NaranjaVenta.TabIndex = 35
        Me.Picture_Barra_NaranjaVenta.TabStop = False
        Me.Picture_Barra_NaranjaVenta.Visible = False
        '
        'Picture_Barra_VioletaVenta
        '
        Me.Picture_Barra_VioletaVenta.Cursor = System.Windows.Forms.Cursors.Default
        Me.Picture_Barra_VioletaVenta.Image = CType(resources.GetObject("Picture_Barra_VioletaVenta.Image"), System.Drawing.Image)
        Me.Picture_Barra_VioletaVenta.Location = New System.Drawing.Point(1087, 184)
        Me.Picture_Barra_VioletaVenta.Name = "Picture_Barra_VioletaVenta"
        Me.Picture_Barra_VioletaVenta.Size = New System.Drawing.Size(188, 17)
        Me.Picture_Barra_VioletaVenta.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Picture_Barra_VioletaVenta.TabIndex = 36
        Me.Picture_Barra_VioletaVenta.TabStop = False
        Me.Picture_Barra_VioletaVenta.Visible = False
        '
        'Picture_Barra_RojoAlquiler
        '
        Me.Picture_Barra_RojoAlquiler.Cursor = System.Windows.Forms.Cursors.Default
        Me.Picture_Barra_RojoAlquiler.Image = CType(resources.GetObject("Picture_Barra_RojoAlquiler.Image"), System.Drawing.Image)
        Me.Picture_Barra_RojoAlquiler.Location = New System.Drawing.Point(1087, 223)
        Me.Picture_Barra_RojoAlquiler.Name = "Picture_Barra_RojoAlquiler"
        Me.Picture_Barra_RojoAlquiler.Size = New System.Drawing.Size(188, 17)
        Me.Picture_Barra_RojoAlquiler.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Picture_Barra_RojoAlquiler.TabIndex = 37
        Me.Picture_Barra_RojoAlquiler.TabStop = False
        Me.Picture_Barra_RojoAlquiler.Visible = False
        '
        'Picture_Barra_AzulAlquiler
        '
        Me.Picture_Barra_AzulAlquiler.Cursor = System.Windows.Forms.Cursors.Default
        Me.Picture_Barra_AzulAlquiler.Image = CType(resources.GetObject("Picture_Barra_AzulAlquiler.Image"), System.Drawing.Image)
        Me.Picture_Barra_AzulAlquiler.Location = New System.Drawing.Point(1086, 246)
        Me.Picture_Barra_AzulAlquiler.Name = "Picture_Barra_AzulAlquiler"
        Me.Picture_Barra_AzulAlquiler.Size = New System.Drawing.Size(188, 17)
        Me.Picture_Barra_AzulAlquiler.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Picture_Barra_AzulAlquiler.TabIndex = 38
        Me.Picture_Barra_AzulAlquiler.TabStop = False
        Me.Picture_Barra_AzulAlquiler.Visible = False
        '
        'Picture_Barra_VerdeAlquiler
        '
        Me.Picture_Barra_VerdeAlquiler.Cursor = System.Windows.Forms.Cursors.Default
        Me.Picture_Barra_VerdeAlquiler.Image = CType(resources.GetObject("Picture_Barra_VerdeAlquiler.Image"), System.Drawing.Image)
        Me.Picture_Barra_VerdeAlquiler.Location = New System.Drawing.Point(1086, 269)
        Me.Picture_Barra_VerdeAlquiler.Name = "Picture_Barra_VerdeAlquiler"
        Me.Picture_Barra_VerdeAlquiler.Size = New System.Drawing.Size(188, 17)
        Me.Picture_Barra_VerdeAlquiler.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Picture_Barra_VerdeAlquiler.TabIndex = 39
        Me.Picture_Barra_VerdeAlquiler.TabStop = False
        Me.Picture_Barra_VerdeAlquiler.Visible = False
        '
        'Picture_Barra_AmarilloAlquiler
        '
        Me.Picture_Barra_AmarilloAlquiler.Cursor = System.Windows.Forms.Cursors.Default
        Me.Picture_Barra_AmarilloAlquiler.Image = CType(resources.GetObject("Picture_Barra_AmarilloAlquiler.Image"), System.Drawing.Image)
        Me.Picture_Barra_AmarilloAlquiler.Location = New System.Drawing.Point(1086, 292)
        Me.Picture_Barra_AmarilloAlquiler.Name = "Picture_Barra_AmarilloAlquiler"
        Me.Picture_Barra_AmarilloAlquiler.Size = New System.Drawing.Size(188, 17)
        Me.Picture_Barra_AmarilloAlquiler.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Picture_Barra_AmarilloAlquiler.TabIndex = 40
        Me.Picture_Barra_AmarilloAlquiler.TabStop = False
        Me.Picture_Barra_AmarilloAlquiler.Visible = False
        '
        'Picture_Barra_NaranjaAlquiler
        '
        Me.Picture_Barra_NaranjaAlquiler.Cursor = System.Windows.Forms.Cursors.Default
        Me.Picture_Barra_NaranjaAlquiler.Image = CType(resources.GetObject("Picture_Barra_NaranjaAlquiler.Image"), System.Drawing.Image)
        Me.Picture_Barra_NaranjaAlquiler.Location = New System.Drawing.Point(1087, 316)
        Me.Picture_Barra_NaranjaAlquiler.Name = "Picture_Barra_NaranjaAlquiler"
        Me.Picture_Barra_NaranjaAlquiler.Size = New System.Drawing.Size(188, 17)
        Me.Picture_Barra_NaranjaAlquiler.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Picture_Barra_NaranjaAlquiler.TabIndex = 41
        Me.Picture_Barra_NaranjaAlquiler.TabStop = False
        Me.Picture_Barra_NaranjaAlquiler.Visible = False
        '
        'Picture_Barra_VioletaAlquiler
        '
        Me.Picture_Barra_VioletaAlquiler.Cursor = System.Windows.Forms.Cursors.Default
        Me.Picture_Barra_VioletaAlquiler.Image = CType(resources.GetObject("Picture_Barra_VioletaAlquiler.Image"), System.Drawing.Image)
        Me.Picture_Barra_VioletaAlquiler.Location = New System.Drawing.Point(1086, 339)
        Me.Picture_Barra_VioletaAlquiler.Name = "Picture_Barra_VioletaAlquiler"
        Me.Picture_Barra_VioletaAlquiler.Size = New System.Drawing.Size(188, 17)
        Me.Picture_Barra_VioletaAlquiler.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Picture_Barra_VioletaAlquiler.TabIndex = 42
        Me.Picture_Barra_VioletaAlquiler.TabStop = False
        Me.Picture_Barra_VioletaAlquiler.Visible = False
        '
        'Pagina_Publicitaria
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1039, 679)
        Me.Controls.Add(Me.Picture_Barra_VioletaAlquiler)
        Me.Controls.Add(Me.Picture_Barra_NaranjaAlquiler)
        Me.Controls.Add(Me.Picture_Barra_AmarilloAlquiler)
        Me.Controls.Add(Me.Picture_Barra_VerdeAlquiler)
        Me.Controls.Add(Me.Picture_Barra_AzulAlquiler)
        Me.Controls.Add(Me.Picture_Barra_RojoAlquiler)
        Me.Controls.Add(Me.Picture_Barra_VioletaVenta)
        Me.Controls.Add(Me.Picture_Barra_NaranjaVenta)
        Me.Controls.Add(Me.Picture_Barra_AmarilloVenta)
        Me.Controls.Add(Me.Picture_Barra_VerdeVenta)
        Me.Controls.Add(Me.Picture_Barra_AzulVenta)
        Me.Controls.Add(Me.Picture_Barra_RojoVenta)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.PictureBox7)
        Me.Controls.Add(Me.PictureBox6)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.PictureBox4)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.Panel1)
        Me.MaximizeBox = False
        Me.Name = "Pagina_Publicitaria"
        Me.Text = "Página Publicitaria"
        Me.Panel1.ResumeLayout(False)
        Me.Group_HerramientasTexto.ResumeLayout(False)
        Me.Group_HerramientasTexto.PerformLayout()
        CType(Me.FontEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ColorEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ColorEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Group_HerramientasOtras.ResumeLayout(False)
        Me.Group_HerramientasOtras.PerformLayout()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Group_HerramientasImagenes.ResumeLayout(False)
        Me.Group_HerramientasImagenes.PerformLayout()
        CType(Me.ProgressBarControl1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Picture_04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Picture_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Picture_03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Picture_02, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        CType(Me.Picture_Foto06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Picture_Foto05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Picture_Foto04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Picture_Foto03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Picture_Foto02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_EscalaEnergetica, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Picture_VentaAlquiler, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Picture_Foto01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Picture_LogoCliente, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Picture_Barra_RojoVenta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Picture_Barra_AzulVenta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Picture_Barra_VerdeVenta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Picture_Barra_AmarilloVenta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Picture_Barra_NaranjaVenta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Picture_Barra_VioletaVenta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Picture_Barra_RojoAlquiler, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Picture_Barra_AzulAlquiler, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Picture_Barra_VerdeAlquiler, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Picture_Barra_AmarilloAlquiler, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Picture_Barra_NaranjaAlquiler, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Picture_Barra_VioletaAlquiler, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents SimpleButton7 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton6 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents FontEdit1 As DevExpress.XtraEditors.FontEdit
    Friend WithEvents SimpleButton2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton4 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton3 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton5 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Button_CerrarInmueble As DevExpress.XtraEditors.SimpleButton
End Class
