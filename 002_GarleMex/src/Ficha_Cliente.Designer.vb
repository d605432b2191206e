<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Ficha_Cliente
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Ficha_Cliente))
        Me.Button_Grabar_Cliente = New DevExpress.XtraEditors.SimpleButton()
        Me.Button_CerrarBusqueda = New DevExpress.XtraEditors.SimpleButton()
        Me.Button_Buscar_Inmueble = New DevExpress.XtraEditors.SimpleButton()
        Me.Label_Nombre_Cliente = New System.Windows.Forms.Label()
        Me.TextBox_Nombre_Cliente = New System.Windows.Forms.TextBox()
        Me.Combo_Interesado_en = New System.Windows.Forms.ComboBox()
        Me.Label_Interesado_en = New System.Windows.Forms.Label()
        Me.Label_importe_Comp = New System.Windows.Forms.Label()
        Me.TextBox_Entre = New System.Windows.Forms.TextBox()
        Me.Label_Y = New System.Windows.Forms.Label()
        Me.TextBox_Hasta = New System.Windows.Forms.TextBox()
        Me.CheckBox_Avisar = New System.Windows.Forms.CheckBox()
        Me.Picture_Impresora = New System.Windows.Forms.PictureBox()
        Me.Picture_LogoCliente = New System.Windows.Forms.PictureBox()
        Me.Picture_logoLamb = New System.Windows.Forms.PictureBox()
        Me.Date_Fecha1Visita = New DevExpress.XtraEditors.DateEdit()
        Me.Label_Priemera_Visita = New System.Windows.Forms.Label()
        Me.Label_UltVisita = New System.Windows.Forms.Label()
        Me.Date_UltimaVisita = New DevExpress.XtraEditors.DateEdit()
        Me.Label_Situacion = New System.Windows.Forms.Label()
        Me.PictureBox15 = New System.Windows.Forms.PictureBox()
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.TextBox_Cliente_CC_DC = New System.Windows.Forms.TextBox()
        Me.TextBox_Cliente_CC_IVAN = New System.Windows.Forms.TextBox()
        Me.TextBox_Cliente_CC_Entidad = New System.Windows.Forms.TextBox()
        Me.TextBox_Cliente_CC_Sucursal = New System.Windows.Forms.TextBox()
        Me.Label_Nif = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label_Movil = New System.Windows.Forms.Label()
        Me.TextBox_Cliente_CC_Cuenta = New System.Windows.Forms.TextBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.TextBox_Email = New System.Windows.Forms.TextBox()
        Me.TextBox_Movil = New System.Windows.Forms.TextBox()
        Me.TextBox_Nif = New System.Windows.Forms.TextBox()
        Me.TextBox_Telefono = New System.Windows.Forms.TextBox()
        Me.TextBox_CP = New System.Windows.Forms.TextBox()
        Me.Label_Domicilio = New System.Windows.Forms.Label()
        Me.TextBox_Provincia = New System.Windows.Forms.TextBox()
        Me.TextBox_Poblacion = New System.Windows.Forms.TextBox()
        Me.Label_Poblacion = New System.Windows.Forms.Label()
        Me.TextBox_Domicilio = New System.Windows.Forms.TextBox()
        Me.Label_Email = New System.Windows.Forms.Label()
        Me.Label_Provincia = New System.Windows.Forms.Label()
        Me.Label_Tlfn = New System.Windows.Forms.Label()
        Me.Label_CP = New System.Windows.Forms.Label()
        Me.XtraTabPage5 = New DevExpress.XtraTab.XtraTabPage()
        Me.TextBox_Rename_Docu = New System.Windows.Forms.TextBox()
        Me.Button_EliminarDocumento = New DevExpress.XtraEditors.SimpleButton()
        Me.Label_Informacion = New DevExpress.XtraEditors.LabelControl()
        Me.ProgressBarControl1 = New DevExpress.XtraEditors.ProgressBarControl()
        Me.Button__EscanearDocumento = New DevExpress.XtraEditors.SimpleButton()
        Me.Button_ModificarNombreDocumento = New DevExpress.XtraEditors.SimpleButton()
        Me.Button_AñadirNuevosDocumentos = New DevExpress.XtraEditors.SimpleButton()
        Me.Button_DescargarTodosDocumentos = New DevExpress.XtraEditors.SimpleButton()
        Me.Button_AbrirDocumento = New DevExpress.XtraEditors.SimpleButton()
        Me.ListView1 = New System.Windows.Forms.ListView()
        Me.ColumnHeader11 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader12 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader13 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage()
        Me.GridControl_Lista_Visitas = New DevExpress.XtraGrid.GridControl()
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.Situacion_Visita = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.FechaPrevista = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.FechaRealizada = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.NombreCliente = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.InteresadoSINO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.LeGustoSINO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.NumRegCli = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.NumRegInm = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.NumRegVis = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.SimpleButton10 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton11 = New DevExpress.XtraEditors.SimpleButton()
        Me.XtraTabPage3 = New DevExpress.XtraTab.XtraTabPage()
        Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton()
        Me.ListView_InmueblesAlquiler = New System.Windows.Forms.ListView()
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader2 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader3 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader4 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader9 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.XtraTabPage4 = New DevExpress.XtraTab.XtraTabPage()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.ListView_InmueblesVenta = New System.Windows.Forms.ListView()
        Me.ColumnHeader5 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader6 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader7 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader8 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader10 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.ToolTipController1 = New DevExpress.Utils.ToolTipController(Me.components)
        Me.Picture_AVISO = New System.Windows.Forms.PictureBox()
        Me.CheckedListBox_Tipos_de_Inmuebles = New DevExpress.XtraEditors.CheckedListBoxControl()
        Me.SimpleButton12 = New DevExpress.XtraEditors.SimpleButton()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ComboBox_Zona = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ComboBox_GrupoClientes = New System.Windows.Forms.ComboBox()
        Me.OpenFileDialog2 = New System.Windows.Forms.OpenFileDialog()
        Me.Timer_OpenFile2 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer5 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer_EsperandoDocumentoScaneado = New System.Windows.Forms.Timer(Me.components)
        Me.SimpleButton3 = New DevExpress.XtraEditors.SimpleButton()
        Me.Panel_AVISO = New System.Windows.Forms.GroupBox()
        Me.ComboBox_Visita_Hora = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.SimpleButton15 = New DevExpress.XtraEditors.SimpleButton()
        Me.TextBox_Visita_Texto = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.Date_Visita_Fecha = New DevExpress.XtraEditors.DateEdit()
        Me.Label60 = New System.Windows.Forms.Label()
        CType(Me.Picture_Impresora, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picture_LogoCliente, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picture_logoLamb, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Date_Fecha1Visita.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Date_Fecha1Visita.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Date_UltimaVisita.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Date_UltimaVisita.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.XtraTabPage1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage5.SuspendLayout()
        CType(Me.ProgressBarControl1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage2.SuspendLayout()
        CType(Me.GridControl_Lista_Visitas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage3.SuspendLayout()
        Me.XtraTabPage4.SuspendLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picture_AVISO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckedListBox_Tipos_de_Inmuebles, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_AVISO.SuspendLayout()
        CType(Me.ComboBox_Visita_Hora.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Date_Visita_Fecha.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Date_Visita_Fecha.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Button_Grabar_Cliente
        '
        Me.Button_Grabar_Cliente.Appearance.BackColor = System.Drawing.Color.Black
        Me.Button_Grabar_Cliente.Appearance.BackColor2 = System.Drawing.Color.Gainsboro
        Me.Button_Grabar_Cliente.Appearance.ForeColor = System.Drawing.Color.White
        Me.Button_Grabar_Cliente.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.Button_Grabar_Cliente.Appearance.Options.UseBackColor = True
        Me.Button_Grabar_Cliente.Appearance.Options.UseForeColor = True
        Me.Button_Grabar_Cliente.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.Button_Grabar_Cliente.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_Grabar_Cliente.Location = New System.Drawing.Point(127, 84)
        Me.Button_Grabar_Cliente.Name = "Button_Grabar_Cliente"
        Me.Button_Grabar_Cliente.Size = New System.Drawing.Size(108, 18)
        Me.Button_Grabar_Cliente.TabIndex = 137
        Me.Button_Grabar_Cliente.Text = "Guardar Cliente"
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
        Me.Button_CerrarBusqueda.Location = New System.Drawing.Point(13, 84)
        Me.Button_CerrarBusqueda.Name = "Button_CerrarBusqueda"
        Me.Button_CerrarBusqueda.Size = New System.Drawing.Size(108, 18)
        Me.Button_CerrarBusqueda.TabIndex = 136
        Me.Button_CerrarBusqueda.Text = "Cerrar"
        '
        'Button_Buscar_Inmueble
        '
        Me.Button_Buscar_Inmueble.Appearance.BackColor = System.Drawing.Color.Black
        Me.Button_Buscar_Inmueble.Appearance.BackColor2 = System.Drawing.Color.Gainsboro
        Me.Button_Buscar_Inmueble.Appearance.ForeColor = System.Drawing.Color.White
        Me.Button_Buscar_Inmueble.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.Button_Buscar_Inmueble.Appearance.Options.UseBackColor = True
        Me.Button_Buscar_Inmueble.Appearance.Options.UseForeColor = True
        Me.Button_Buscar_Inmueble.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.Button_Buscar_Inmueble.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_Buscar_Inmueble.Location = New System.Drawing.Point(797, 29)
        Me.Button_Buscar_Inmueble.Name = "Button_Buscar_Inmueble"
        Me.Button_Buscar_Inmueble.Size = New System.Drawing.Size(117, 18)
        Me.Button_Buscar_Inmueble.TabIndex = 135
        Me.Button_Buscar_Inmueble.Text = "Inmuebles de Interés"
        Me.Button_Buscar_Inmueble.Visible = False
        '
        'Label_Nombre_Cliente
        '
        Me.Label_Nombre_Cliente.AutoSize = True
        Me.Label_Nombre_Cliente.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Nombre_Cliente.ForeColor = System.Drawing.Color.Black
        Me.Label_Nombre_Cliente.Location = New System.Drawing.Point(12, 112)
        Me.Label_Nombre_Cliente.Name = "Label_Nombre_Cliente"
        Me.Label_Nombre_Cliente.Size = New System.Drawing.Size(50, 13)
        Me.Label_Nombre_Cliente.TabIndex = 141
        Me.Label_Nombre_Cliente.Text = "Cliente:"
        '
        'TextBox_Nombre_Cliente
        '
        Me.TextBox_Nombre_Cliente.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Nombre_Cliente.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox_Nombre_Cliente.Location = New System.Drawing.Point(68, 109)
        Me.TextBox_Nombre_Cliente.Name = "TextBox_Nombre_Cliente"
        Me.TextBox_Nombre_Cliente.Size = New System.Drawing.Size(454, 20)
        Me.TextBox_Nombre_Cliente.TabIndex = 140
        '
        'Combo_Interesado_en
        '
        Me.Combo_Interesado_en.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Combo_Interesado_en.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Combo_Interesado_en.FormattingEnabled = True
        Me.Combo_Interesado_en.Location = New System.Drawing.Point(107, 135)
        Me.Combo_Interesado_en.Name = "Combo_Interesado_en"
        Me.Combo_Interesado_en.Size = New System.Drawing.Size(122, 21)
        Me.Combo_Interesado_en.TabIndex = 139
        '
        'Label_Interesado_en
        '
        Me.Label_Interesado_en.AutoSize = True
        Me.Label_Interesado_en.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Interesado_en.ForeColor = System.Drawing.Color.Black
        Me.Label_Interesado_en.Location = New System.Drawing.Point(12, 138)
        Me.Label_Interesado_en.Name = "Label_Interesado_en"
        Me.Label_Interesado_en.Size = New System.Drawing.Size(89, 13)
        Me.Label_Interesado_en.TabIndex = 142
        Me.Label_Interesado_en.Text = "Interesado en:"
        '
        'Label_importe_Comp
        '
        Me.Label_importe_Comp.AutoSize = True
        Me.Label_importe_Comp.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_importe_Comp.ForeColor = System.Drawing.Color.Black
        Me.Label_importe_Comp.Location = New System.Drawing.Point(12, 241)
        Me.Label_importe_Comp.Name = "Label_importe_Comp"
        Me.Label_importe_Comp.Size = New System.Drawing.Size(162, 13)
        Me.Label_importe_Comp.TabIndex = 147
        Me.Label_importe_Comp.Text = "Importe comprendido entre:"
        '
        'TextBox_Entre
        '
        Me.TextBox_Entre.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Entre.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox_Entre.Location = New System.Drawing.Point(180, 238)
        Me.TextBox_Entre.Name = "TextBox_Entre"
        Me.TextBox_Entre.Size = New System.Drawing.Size(144, 20)
        Me.TextBox_Entre.TabIndex = 148
        '
        'Label_Y
        '
        Me.Label_Y.AutoSize = True
        Me.Label_Y.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Y.ForeColor = System.Drawing.Color.Black
        Me.Label_Y.Location = New System.Drawing.Point(344, 241)
        Me.Label_Y.Name = "Label_Y"
        Me.Label_Y.Size = New System.Drawing.Size(13, 13)
        Me.Label_Y.TabIndex = 149
        Me.Label_Y.Text = "y"
        '
        'TextBox_Hasta
        '
        Me.TextBox_Hasta.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Hasta.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox_Hasta.Location = New System.Drawing.Point(363, 238)
        Me.TextBox_Hasta.Name = "TextBox_Hasta"
        Me.TextBox_Hasta.Size = New System.Drawing.Size(144, 20)
        Me.TextBox_Hasta.TabIndex = 150
        '
        'CheckBox_Avisar
        '
        Me.CheckBox_Avisar.AutoSize = True
        Me.CheckBox_Avisar.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox_Avisar.Location = New System.Drawing.Point(15, 263)
        Me.CheckBox_Avisar.Name = "CheckBox_Avisar"
        Me.CheckBox_Avisar.Size = New System.Drawing.Size(268, 17)
        Me.CheckBox_Avisar.TabIndex = 151
        Me.CheckBox_Avisar.Text = "Avisar si tenemos un inmueble interesante."
        Me.CheckBox_Avisar.UseVisualStyleBackColor = True
        '
        'Picture_Impresora
        '
        Me.Picture_Impresora.Image = CType(resources.GetObject("Picture_Impresora.Image"), System.Drawing.Image)
        Me.Picture_Impresora.Location = New System.Drawing.Point(753, 240)
        Me.Picture_Impresora.Name = "Picture_Impresora"
        Me.Picture_Impresora.Size = New System.Drawing.Size(61, 46)
        Me.Picture_Impresora.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Picture_Impresora.TabIndex = 138
        Me.Picture_Impresora.TabStop = False
        '
        'Picture_LogoCliente
        '
        Me.Picture_LogoCliente.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Picture_LogoCliente.Image = CType(resources.GetObject("Picture_LogoCliente.Image"), System.Drawing.Image)
        Me.Picture_LogoCliente.Location = New System.Drawing.Point(12, 12)
        Me.Picture_LogoCliente.Name = "Picture_LogoCliente"
        Me.Picture_LogoCliente.Size = New System.Drawing.Size(120, 61)
        Me.Picture_LogoCliente.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Picture_LogoCliente.TabIndex = 134
        Me.Picture_LogoCliente.TabStop = False
        '
        'Picture_logoLamb
        '
        Me.Picture_logoLamb.Image = Global.GarleMex.My.Resources.Resources.Logo_Lorletor1
        Me.Picture_logoLamb.Location = New System.Drawing.Point(697, 12)
        Me.Picture_logoLamb.Name = "Picture_logoLamb"
        Me.Picture_logoLamb.Size = New System.Drawing.Size(120, 56)
        Me.Picture_logoLamb.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Picture_logoLamb.TabIndex = 132
        Me.Picture_logoLamb.TabStop = False
        '
        'Date_Fecha1Visita
        '
        Me.Date_Fecha1Visita.EditValue = Nothing
        Me.Date_Fecha1Visita.Location = New System.Drawing.Point(399, 261)
        Me.Date_Fecha1Visita.Name = "Date_Fecha1Visita"
        Me.Date_Fecha1Visita.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Date_Fecha1Visita.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Date_Fecha1Visita.Properties.Appearance.Options.UseFont = True
        Me.Date_Fecha1Visita.Properties.Appearance.Options.UseForeColor = True
        Me.Date_Fecha1Visita.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.Date_Fecha1Visita.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.Date_Fecha1Visita.Size = New System.Drawing.Size(98, 20)
        Me.Date_Fecha1Visita.TabIndex = 176
        '
        'Label_Priemera_Visita
        '
        Me.Label_Priemera_Visita.AutoSize = True
        Me.Label_Priemera_Visita.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Priemera_Visita.ForeColor = System.Drawing.Color.Black
        Me.Label_Priemera_Visita.Location = New System.Drawing.Point(305, 264)
        Me.Label_Priemera_Visita.Name = "Label_Priemera_Visita"
        Me.Label_Priemera_Visita.Size = New System.Drawing.Size(88, 13)
        Me.Label_Priemera_Visita.TabIndex = 177
        Me.Label_Priemera_Visita.Text = "Primera Visita:"
        '
        'Label_UltVisita
        '
        Me.Label_UltVisita.AutoSize = True
        Me.Label_UltVisita.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_UltVisita.ForeColor = System.Drawing.Color.Black
        Me.Label_UltVisita.Location = New System.Drawing.Point(513, 264)
        Me.Label_UltVisita.Name = "Label_UltVisita"
        Me.Label_UltVisita.Size = New System.Drawing.Size(81, 13)
        Me.Label_UltVisita.TabIndex = 179
        Me.Label_UltVisita.Text = "Última Visita:"
        '
        'Date_UltimaVisita
        '
        Me.Date_UltimaVisita.EditValue = Nothing
        Me.Date_UltimaVisita.Location = New System.Drawing.Point(607, 261)
        Me.Date_UltimaVisita.Name = "Date_UltimaVisita"
        Me.Date_UltimaVisita.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Date_UltimaVisita.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Date_UltimaVisita.Properties.Appearance.Options.UseFont = True
        Me.Date_UltimaVisita.Properties.Appearance.Options.UseForeColor = True
        Me.Date_UltimaVisita.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.Date_UltimaVisita.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.Date_UltimaVisita.Size = New System.Drawing.Size(98, 20)
        Me.Date_UltimaVisita.TabIndex = 178
        '
        'Label_Situacion
        '
        Me.Label_Situacion.AutoSize = True
        Me.Label_Situacion.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Situacion.ForeColor = System.Drawing.Color.DarkRed
        Me.Label_Situacion.Location = New System.Drawing.Point(596, 84)
        Me.Label_Situacion.Name = "Label_Situacion"
        Me.Label_Situacion.Size = New System.Drawing.Size(217, 24)
        Me.Label_Situacion.TabIndex = 180
        Me.Label_Situacion.Text = "ADQUIRIÓ INMUEBLE"
        '
        'PictureBox15
        '
        Me.PictureBox15.Image = CType(resources.GetObject("PictureBox15.Image"), System.Drawing.Image)
        Me.PictureBox15.Location = New System.Drawing.Point(369, -1)
        Me.PictureBox15.Name = "PictureBox15"
        Me.PictureBox15.Size = New System.Drawing.Size(91, 75)
        Me.PictureBox15.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox15.TabIndex = 200
        Me.PictureBox15.TabStop = False
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XtraTabControl1.Appearance.Options.UseFont = True
        Me.XtraTabControl1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XtraTabControl1.Location = New System.Drawing.Point(12, 288)
        Me.XtraTabControl1.LookAndFeel.SkinName = "Office 2010 Black"
        Me.XtraTabControl1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage1
        Me.XtraTabControl1.Size = New System.Drawing.Size(807, 300)
        Me.XtraTabControl1.TabIndex = 202
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1, Me.XtraTabPage5, Me.XtraTabPage2, Me.XtraTabPage3, Me.XtraTabPage4})
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Appearance.Header.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XtraTabPage1.Appearance.Header.Options.UseFont = True
        Me.XtraTabPage1.Controls.Add(Me.TextBox_Cliente_CC_DC)
        Me.XtraTabPage1.Controls.Add(Me.TextBox_Cliente_CC_IVAN)
        Me.XtraTabPage1.Controls.Add(Me.TextBox_Cliente_CC_Entidad)
        Me.XtraTabPage1.Controls.Add(Me.TextBox_Cliente_CC_Sucursal)
        Me.XtraTabPage1.Controls.Add(Me.Label_Nif)
        Me.XtraTabPage1.Controls.Add(Me.PictureBox1)
        Me.XtraTabPage1.Controls.Add(Me.Label_Movil)
        Me.XtraTabPage1.Controls.Add(Me.TextBox_Cliente_CC_Cuenta)
        Me.XtraTabPage1.Controls.Add(Me.PictureBox2)
        Me.XtraTabPage1.Controls.Add(Me.Label62)
        Me.XtraTabPage1.Controls.Add(Me.TextBox_Email)
        Me.XtraTabPage1.Controls.Add(Me.TextBox_Movil)
        Me.XtraTabPage1.Controls.Add(Me.TextBox_Nif)
        Me.XtraTabPage1.Controls.Add(Me.TextBox_Telefono)
        Me.XtraTabPage1.Controls.Add(Me.TextBox_CP)
        Me.XtraTabPage1.Controls.Add(Me.Label_Domicilio)
        Me.XtraTabPage1.Controls.Add(Me.TextBox_Provincia)
        Me.XtraTabPage1.Controls.Add(Me.TextBox_Poblacion)
        Me.XtraTabPage1.Controls.Add(Me.Label_Poblacion)
        Me.XtraTabPage1.Controls.Add(Me.TextBox_Domicilio)
        Me.XtraTabPage1.Controls.Add(Me.Label_Email)
        Me.XtraTabPage1.Controls.Add(Me.Label_Provincia)
        Me.XtraTabPage1.Controls.Add(Me.Label_Tlfn)
        Me.XtraTabPage1.Controls.Add(Me.Label_CP)
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(801, 272)
        Me.XtraTabPage1.Text = "Datos del Cliente"
        '
        'TextBox_Cliente_CC_DC
        '
        Me.TextBox_Cliente_CC_DC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Cliente_CC_DC.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox_Cliente_CC_DC.Location = New System.Drawing.Point(320, 224)
        Me.TextBox_Cliente_CC_DC.MaxLength = 2
        Me.TextBox_Cliente_CC_DC.Name = "TextBox_Cliente_CC_DC"
        Me.TextBox_Cliente_CC_DC.Size = New System.Drawing.Size(30, 20)
        Me.TextBox_Cliente_CC_DC.TabIndex = 222
        Me.TextBox_Cliente_CC_DC.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox_Cliente_CC_IVAN
        '
        Me.TextBox_Cliente_CC_IVAN.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Cliente_CC_IVAN.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox_Cliente_CC_IVAN.Location = New System.Drawing.Point(124, 224)
        Me.TextBox_Cliente_CC_IVAN.MaxLength = 4
        Me.TextBox_Cliente_CC_IVAN.Name = "TextBox_Cliente_CC_IVAN"
        Me.TextBox_Cliente_CC_IVAN.Size = New System.Drawing.Size(49, 20)
        Me.TextBox_Cliente_CC_IVAN.TabIndex = 219
        Me.TextBox_Cliente_CC_IVAN.Text = "ES"
        Me.TextBox_Cliente_CC_IVAN.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox_Cliente_CC_Entidad
        '
        Me.TextBox_Cliente_CC_Entidad.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Cliente_CC_Entidad.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox_Cliente_CC_Entidad.Location = New System.Drawing.Point(188, 224)
        Me.TextBox_Cliente_CC_Entidad.MaxLength = 4
        Me.TextBox_Cliente_CC_Entidad.Name = "TextBox_Cliente_CC_Entidad"
        Me.TextBox_Cliente_CC_Entidad.Size = New System.Drawing.Size(43, 20)
        Me.TextBox_Cliente_CC_Entidad.TabIndex = 220
        Me.TextBox_Cliente_CC_Entidad.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox_Cliente_CC_Sucursal
        '
        Me.TextBox_Cliente_CC_Sucursal.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Cliente_CC_Sucursal.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox_Cliente_CC_Sucursal.Location = New System.Drawing.Point(251, 224)
        Me.TextBox_Cliente_CC_Sucursal.MaxLength = 4
        Me.TextBox_Cliente_CC_Sucursal.Name = "TextBox_Cliente_CC_Sucursal"
        Me.TextBox_Cliente_CC_Sucursal.Size = New System.Drawing.Size(43, 20)
        Me.TextBox_Cliente_CC_Sucursal.TabIndex = 221
        Me.TextBox_Cliente_CC_Sucursal.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label_Nif
        '
        Me.Label_Nif.AutoSize = True
        Me.Label_Nif.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Nif.ForeColor = System.Drawing.Color.Black
        Me.Label_Nif.Location = New System.Drawing.Point(10, 19)
        Me.Label_Nif.Name = "Label_Nif"
        Me.Label_Nif.Size = New System.Drawing.Size(39, 13)
        Me.Label_Nif.TabIndex = 203
        Me.Label_Nif.Text = "N.I.F:"
        '
        'PictureBox1
        '
        Me.PictureBox1.BackgroundImage = Global.GarleMex.My.Resources.Resources.IconoEmail
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox1.Location = New System.Drawing.Point(454, 184)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(41, 34)
        Me.PictureBox1.TabIndex = 218
        Me.PictureBox1.TabStop = False
        '
        'Label_Movil
        '
        Me.Label_Movil.AutoSize = True
        Me.Label_Movil.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Movil.ForeColor = System.Drawing.Color.Black
        Me.Label_Movil.Location = New System.Drawing.Point(10, 175)
        Me.Label_Movil.Name = "Label_Movil"
        Me.Label_Movil.Size = New System.Drawing.Size(41, 13)
        Me.Label_Movil.TabIndex = 209
        Me.Label_Movil.Text = "Movil:"
        '
        'TextBox_Cliente_CC_Cuenta
        '
        Me.TextBox_Cliente_CC_Cuenta.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Cliente_CC_Cuenta.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox_Cliente_CC_Cuenta.Location = New System.Drawing.Point(379, 224)
        Me.TextBox_Cliente_CC_Cuenta.MaxLength = 10
        Me.TextBox_Cliente_CC_Cuenta.Name = "TextBox_Cliente_CC_Cuenta"
        Me.TextBox_Cliente_CC_Cuenta.Size = New System.Drawing.Size(91, 20)
        Me.TextBox_Cliente_CC_Cuenta.TabIndex = 223
        Me.TextBox_Cliente_CC_Cuenta.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PictureBox2
        '
        Me.PictureBox2.BackgroundImage = Global.GarleMex.My.Resources.Resources.IconoEmail
        Me.PictureBox2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(225, 157)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(41, 40)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox2.TabIndex = 225
        Me.PictureBox2.TabStop = False
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label62.ForeColor = System.Drawing.Color.Black
        Me.Label62.Location = New System.Drawing.Point(10, 227)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(358, 13)
        Me.Label62.TabIndex = 224
        Me.Label62.Text = "Cuenta Corriente                 -               -               -             -"
        '
        'TextBox_Email
        '
        Me.TextBox_Email.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Email.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox_Email.Location = New System.Drawing.Point(124, 198)
        Me.TextBox_Email.Name = "TextBox_Email"
        Me.TextBox_Email.Size = New System.Drawing.Size(324, 20)
        Me.TextBox_Email.TabIndex = 217
        '
        'TextBox_Movil
        '
        Me.TextBox_Movil.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Movil.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox_Movil.Location = New System.Drawing.Point(124, 172)
        Me.TextBox_Movil.Name = "TextBox_Movil"
        Me.TextBox_Movil.Size = New System.Drawing.Size(92, 20)
        Me.TextBox_Movil.TabIndex = 216
        '
        'TextBox_Nif
        '
        Me.TextBox_Nif.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Nif.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox_Nif.Location = New System.Drawing.Point(124, 16)
        Me.TextBox_Nif.Name = "TextBox_Nif"
        Me.TextBox_Nif.Size = New System.Drawing.Size(144, 20)
        Me.TextBox_Nif.TabIndex = 202
        '
        'TextBox_Telefono
        '
        Me.TextBox_Telefono.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Telefono.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox_Telefono.Location = New System.Drawing.Point(124, 146)
        Me.TextBox_Telefono.Name = "TextBox_Telefono"
        Me.TextBox_Telefono.Size = New System.Drawing.Size(92, 20)
        Me.TextBox_Telefono.TabIndex = 215
        '
        'TextBox_CP
        '
        Me.TextBox_CP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_CP.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox_CP.Location = New System.Drawing.Point(124, 120)
        Me.TextBox_CP.Name = "TextBox_CP"
        Me.TextBox_CP.Size = New System.Drawing.Size(92, 20)
        Me.TextBox_CP.TabIndex = 214
        '
        'Label_Domicilio
        '
        Me.Label_Domicilio.AutoSize = True
        Me.Label_Domicilio.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Domicilio.ForeColor = System.Drawing.Color.Black
        Me.Label_Domicilio.Location = New System.Drawing.Point(10, 45)
        Me.Label_Domicilio.Name = "Label_Domicilio"
        Me.Label_Domicilio.Size = New System.Drawing.Size(62, 13)
        Me.Label_Domicilio.TabIndex = 204
        Me.Label_Domicilio.Text = "Domicilio:"
        '
        'TextBox_Provincia
        '
        Me.TextBox_Provincia.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Provincia.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox_Provincia.Location = New System.Drawing.Point(124, 94)
        Me.TextBox_Provincia.Name = "TextBox_Provincia"
        Me.TextBox_Provincia.Size = New System.Drawing.Size(228, 20)
        Me.TextBox_Provincia.TabIndex = 213
        '
        'TextBox_Poblacion
        '
        Me.TextBox_Poblacion.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Poblacion.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox_Poblacion.Location = New System.Drawing.Point(124, 68)
        Me.TextBox_Poblacion.Name = "TextBox_Poblacion"
        Me.TextBox_Poblacion.Size = New System.Drawing.Size(228, 20)
        Me.TextBox_Poblacion.TabIndex = 212
        '
        'Label_Poblacion
        '
        Me.Label_Poblacion.AutoSize = True
        Me.Label_Poblacion.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Poblacion.ForeColor = System.Drawing.Color.Black
        Me.Label_Poblacion.Location = New System.Drawing.Point(10, 71)
        Me.Label_Poblacion.Name = "Label_Poblacion"
        Me.Label_Poblacion.Size = New System.Drawing.Size(67, 13)
        Me.Label_Poblacion.TabIndex = 205
        Me.Label_Poblacion.Text = "Población:"
        '
        'TextBox_Domicilio
        '
        Me.TextBox_Domicilio.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Domicilio.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox_Domicilio.Location = New System.Drawing.Point(124, 42)
        Me.TextBox_Domicilio.Name = "TextBox_Domicilio"
        Me.TextBox_Domicilio.Size = New System.Drawing.Size(492, 20)
        Me.TextBox_Domicilio.TabIndex = 211
        '
        'Label_Email
        '
        Me.Label_Email.AutoSize = True
        Me.Label_Email.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Email.ForeColor = System.Drawing.Color.Black
        Me.Label_Email.Location = New System.Drawing.Point(10, 201)
        Me.Label_Email.Name = "Label_Email"
        Me.Label_Email.Size = New System.Drawing.Size(41, 13)
        Me.Label_Email.TabIndex = 210
        Me.Label_Email.Text = "Email:"
        '
        'Label_Provincia
        '
        Me.Label_Provincia.AutoSize = True
        Me.Label_Provincia.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Provincia.ForeColor = System.Drawing.Color.Black
        Me.Label_Provincia.Location = New System.Drawing.Point(10, 97)
        Me.Label_Provincia.Name = "Label_Provincia"
        Me.Label_Provincia.Size = New System.Drawing.Size(64, 13)
        Me.Label_Provincia.TabIndex = 206
        Me.Label_Provincia.Text = "Provincia:"
        '
        'Label_Tlfn
        '
        Me.Label_Tlfn.AutoSize = True
        Me.Label_Tlfn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Tlfn.ForeColor = System.Drawing.Color.Black
        Me.Label_Tlfn.Location = New System.Drawing.Point(10, 149)
        Me.Label_Tlfn.Name = "Label_Tlfn"
        Me.Label_Tlfn.Size = New System.Drawing.Size(61, 13)
        Me.Label_Tlfn.TabIndex = 208
        Me.Label_Tlfn.Text = "Teléfono:"
        '
        'Label_CP
        '
        Me.Label_CP.AutoSize = True
        Me.Label_CP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_CP.ForeColor = System.Drawing.Color.Black
        Me.Label_CP.Location = New System.Drawing.Point(10, 123)
        Me.Label_CP.Name = "Label_CP"
        Me.Label_CP.Size = New System.Drawing.Size(89, 13)
        Me.Label_CP.TabIndex = 207
        Me.Label_CP.Text = "Código Postal:"
        '
        'XtraTabPage5
        '
        Me.XtraTabPage5.Appearance.Header.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XtraTabPage5.Appearance.Header.Options.UseFont = True
        Me.XtraTabPage5.Controls.Add(Me.TextBox_Rename_Docu)
        Me.XtraTabPage5.Controls.Add(Me.Button_EliminarDocumento)
        Me.XtraTabPage5.Controls.Add(Me.Label_Informacion)
        Me.XtraTabPage5.Controls.Add(Me.ProgressBarControl1)
        Me.XtraTabPage5.Controls.Add(Me.Button__EscanearDocumento)
        Me.XtraTabPage5.Controls.Add(Me.Button_ModificarNombreDocumento)
        Me.XtraTabPage5.Controls.Add(Me.Button_AñadirNuevosDocumentos)
        Me.XtraTabPage5.Controls.Add(Me.Button_DescargarTodosDocumentos)
        Me.XtraTabPage5.Controls.Add(Me.Button_AbrirDocumento)
        Me.XtraTabPage5.Controls.Add(Me.ListView1)
        Me.XtraTabPage5.Name = "XtraTabPage5"
        Me.XtraTabPage5.Size = New System.Drawing.Size(801, 272)
        Me.XtraTabPage5.Text = "Documentos del Cliente"
        '
        'TextBox_Rename_Docu
        '
        Me.TextBox_Rename_Docu.BackColor = System.Drawing.SystemColors.Info
        Me.TextBox_Rename_Docu.Location = New System.Drawing.Point(19, 177)
        Me.TextBox_Rename_Docu.Name = "TextBox_Rename_Docu"
        Me.TextBox_Rename_Docu.Size = New System.Drawing.Size(754, 20)
        Me.TextBox_Rename_Docu.TabIndex = 281
        Me.TextBox_Rename_Docu.Visible = False
        '
        'Button_EliminarDocumento
        '
        Me.Button_EliminarDocumento.Appearance.BackColor = System.Drawing.Color.Black
        Me.Button_EliminarDocumento.Appearance.BackColor2 = System.Drawing.Color.Gainsboro
        Me.Button_EliminarDocumento.Appearance.ForeColor = System.Drawing.Color.White
        Me.Button_EliminarDocumento.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.Button_EliminarDocumento.Appearance.Options.UseBackColor = True
        Me.Button_EliminarDocumento.Appearance.Options.UseForeColor = True
        Me.Button_EliminarDocumento.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.Button_EliminarDocumento.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_EliminarDocumento.Location = New System.Drawing.Point(19, 245)
        Me.Button_EliminarDocumento.Name = "Button_EliminarDocumento"
        Me.Button_EliminarDocumento.Size = New System.Drawing.Size(180, 18)
        Me.Button_EliminarDocumento.TabIndex = 266
        Me.Button_EliminarDocumento.Text = "Eliminar Documento"
        '
        'Label_Informacion
        '
        Me.Label_Informacion.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.Label_Informacion.Appearance.BackColor2 = System.Drawing.Color.Transparent
        Me.Label_Informacion.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label_Informacion.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.Label_Informacion.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.Label_Informacion.Location = New System.Drawing.Point(19, 180)
        Me.Label_Informacion.Name = "Label_Informacion"
        Me.Label_Informacion.Size = New System.Drawing.Size(754, 14)
        Me.Label_Informacion.TabIndex = 265
        '
        'ProgressBarControl1
        '
        Me.ProgressBarControl1.Location = New System.Drawing.Point(19, 200)
        Me.ProgressBarControl1.Name = "ProgressBarControl1"
        Me.ProgressBarControl1.Properties.ShowTitle = True
        Me.ProgressBarControl1.Size = New System.Drawing.Size(754, 15)
        Me.ProgressBarControl1.TabIndex = 264
        '
        'Button__EscanearDocumento
        '
        Me.Button__EscanearDocumento.Appearance.BackColor = System.Drawing.Color.Black
        Me.Button__EscanearDocumento.Appearance.BackColor2 = System.Drawing.Color.Gainsboro
        Me.Button__EscanearDocumento.Appearance.ForeColor = System.Drawing.Color.White
        Me.Button__EscanearDocumento.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.Button__EscanearDocumento.Appearance.Options.UseBackColor = True
        Me.Button__EscanearDocumento.Appearance.Options.UseForeColor = True
        Me.Button__EscanearDocumento.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.Button__EscanearDocumento.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button__EscanearDocumento.Location = New System.Drawing.Point(205, 245)
        Me.Button__EscanearDocumento.Name = "Button__EscanearDocumento"
        Me.Button__EscanearDocumento.Size = New System.Drawing.Size(180, 18)
        Me.Button__EscanearDocumento.TabIndex = 263
        Me.Button__EscanearDocumento.Text = "Escanear Documento"
        '
        'Button_ModificarNombreDocumento
        '
        Me.Button_ModificarNombreDocumento.Appearance.BackColor = System.Drawing.Color.Black
        Me.Button_ModificarNombreDocumento.Appearance.BackColor2 = System.Drawing.Color.Gainsboro
        Me.Button_ModificarNombreDocumento.Appearance.ForeColor = System.Drawing.Color.White
        Me.Button_ModificarNombreDocumento.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.Button_ModificarNombreDocumento.Appearance.Options.UseBackColor = True
        Me.Button_ModificarNombreDocumento.Appearance.Options.UseForeColor = True
        Me.Button_ModificarNombreDocumento.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.Button_ModificarNombreDocumento.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_ModificarNombreDocumento.Location = New System.Drawing.Point(391, 245)
        Me.Button_ModificarNombreDocumento.Name = "Button_ModificarNombreDocumento"
        Me.Button_ModificarNombreDocumento.Size = New System.Drawing.Size(180, 18)
        Me.Button_ModificarNombreDocumento.TabIndex = 262
        Me.Button_ModificarNombreDocumento.Text = "Modificar el Nombre del Documento"
        '
        'Button_AñadirNuevosDocumentos
        '
        Me.Button_AñadirNuevosDocumentos.Appearance.BackColor = System.Drawing.Color.Black
        Me.Button_AñadirNuevosDocumentos.Appearance.BackColor2 = System.Drawing.Color.Gainsboro
        Me.Button_AñadirNuevosDocumentos.Appearance.ForeColor = System.Drawing.Color.White
        Me.Button_AñadirNuevosDocumentos.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.Button_AñadirNuevosDocumentos.Appearance.Options.UseBackColor = True
        Me.Button_AñadirNuevosDocumentos.Appearance.Options.UseForeColor = True
        Me.Button_AñadirNuevosDocumentos.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.Button_AñadirNuevosDocumentos.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_AñadirNuevosDocumentos.Location = New System.Drawing.Point(19, 221)
        Me.Button_AñadirNuevosDocumentos.Name = "Button_AñadirNuevosDocumentos"
        Me.Button_AñadirNuevosDocumentos.Size = New System.Drawing.Size(180, 18)
        Me.Button_AñadirNuevosDocumentos.TabIndex = 261
        Me.Button_AñadirNuevosDocumentos.Text = "Añadir Nuevos Documentos"
        '
        'Button_DescargarTodosDocumentos
        '
        Me.Button_DescargarTodosDocumentos.Appearance.BackColor = System.Drawing.Color.Black
        Me.Button_DescargarTodosDocumentos.Appearance.BackColor2 = System.Drawing.Color.Gainsboro
        Me.Button_DescargarTodosDocumentos.Appearance.ForeColor = System.Drawing.Color.White
        Me.Button_DescargarTodosDocumentos.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.Button_DescargarTodosDocumentos.Appearance.Options.UseBackColor = True
        Me.Button_DescargarTodosDocumentos.Appearance.Options.UseForeColor = True
        Me.Button_DescargarTodosDocumentos.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.Button_DescargarTodosDocumentos.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_DescargarTodosDocumentos.Location = New System.Drawing.Point(391, 221)
        Me.Button_DescargarTodosDocumentos.Name = "Button_DescargarTodosDocumentos"
        Me.Button_DescargarTodosDocumentos.Size = New System.Drawing.Size(180, 18)
        Me.Button_DescargarTodosDocumentos.TabIndex = 260
        Me.Button_DescargarTodosDocumentos.Text = "Descargar Todos los Documentos"
        '
        'Button_AbrirDocumento
        '
        Me.Button_AbrirDocumento.Appearance.BackColor = System.Drawing.Color.Black
        Me.Button_AbrirDocumento.Appearance.BackColor2 = System.Drawing.Color.Gainsboro
        Me.Button_AbrirDocumento.Appearance.ForeColor = System.Drawing.Color.White
        Me.Button_AbrirDocumento.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.Button_AbrirDocumento.Appearance.Options.UseBackColor = True
        Me.Button_AbrirDocumento.Appearance.Options.UseForeColor = True
        Me.Button_AbrirDocumento.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.Button_AbrirDocumento.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_AbrirDocumento.Location = New System.Drawing.Point(205, 221)
        Me.Button_AbrirDocumento.Name = "Button_AbrirDocumento"
        Me.Button_AbrirDocumento.Size = New System.Drawing.Size(180, 18)
        Me.Button_AbrirDocumento.TabIndex = 259
        Me.Button_AbrirDocumento.Text = "Abrir Documento"
        '
        'ListView1
        '
        Me.ListView1.AllowDrop = True
        Me.ListView1.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader11, Me.ColumnHeader12, Me.ColumnHeader13})
        Me.ListView1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListView1.FullRowSelect = True
        Me.ListView1.LargeImageList = Me.ImageList1
        Me.ListView1.Location = New System.Drawing.Point(19, 12)
        Me.ListView1.MultiSelect = False
        Me.ListView1.Name = "ListView1"
        Me.ListView1.Size = New System.Drawing.Size(754, 162)
        Me.ListView1.SmallImageList = Me.ImageList1
        Me.ListView1.TabIndex = 258
        Me.ListView1.UseCompatibleStateImageBehavior = False
        Me.ListView1.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader11
        '
        Me.ColumnHeader11.Text = ""
        Me.ColumnHeader11.Width = 1
        '
        'ColumnHeader12
        '
        Me.ColumnHeader12.Text = "Documentos deL Cliente"
        Me.ColumnHeader12.Width = 610
        '
        'ColumnHeader13
        '
        Me.ColumnHeader13.Text = ""
        Me.ColumnHeader13.Width = 100
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "BMP_50.jpg")
        Me.ImageList1.Images.SetKeyName(1, "RTF_50.jpg")
        Me.ImageList1.Images.SetKeyName(2, "JPG_50.jpg")
        Me.ImageList1.Images.SetKeyName(3, "OTH_50.jpg")
        Me.ImageList1.Images.SetKeyName(4, "PDF_50.jpg")
        Me.ImageList1.Images.SetKeyName(5, "RTF_50.jpg")
        Me.ImageList1.Images.SetKeyName(6, "TXT_50.jpg")
        Me.ImageList1.Images.SetKeyName(7, "DOC_50.jpg")
        Me.ImageList1.Images.SetKeyName(8, "DOCX_50.jpg")
        Me.ImageList1.Images.SetKeyName(9, "AVI.jpg")
        Me.ImageList1.Images.SetKeyName(10, "DVD.jpg")
        Me.ImageList1.Images.SetKeyName(11, "MKV.jpg")
        Me.ImageList1.Images.SetKeyName(12, "MOV.jpg")
        Me.ImageList1.Images.SetKeyName(13, "MP4.jpg")
        Me.ImageList1.Images.SetKeyName(14, "WMV.jpg")
        '
        'XtraTabPage2
        '
        Me.XtraTabPage2.Appearance.Header.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XtraTabPage2.Appearance.Header.Options.UseFont = True
        Me.XtraTabPage2.Controls.Add(Me.GridControl_Lista_Visitas)
        Me.XtraTabPage2.Controls.Add(Me.SimpleButton10)
        Me.XtraTabPage2.Controls.Add(Me.SimpleButton11)
        Me.XtraTabPage2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Size = New System.Drawing.Size(801, 272)
        Me.XtraTabPage2.Text = "Visitas"
        '
        'GridControl_Lista_Visitas
        '
        Me.GridControl_Lista_Visitas.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridControl_Lista_Visitas.Location = New System.Drawing.Point(12, 35)
        Me.GridControl_Lista_Visitas.MainView = Me.GridView2
        Me.GridControl_Lista_Visitas.Name = "GridControl_Lista_Visitas"
        Me.GridControl_Lista_Visitas.Size = New System.Drawing.Size(772, 221)
        Me.GridControl_Lista_Visitas.TabIndex = 220
        Me.GridControl_Lista_Visitas.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView2})
        '
        'GridView2
        '
        Me.GridView2.Appearance.EvenRow.BackColor = System.Drawing.Color.White
        Me.GridView2.Appearance.EvenRow.Options.UseBackColor = True
        Me.GridView2.Appearance.HeaderPanel.BackColor = System.Drawing.Color.Honeydew
        Me.GridView2.Appearance.HeaderPanel.BackColor2 = System.Drawing.Color.Honeydew
        Me.GridView2.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GridView2.Appearance.HeaderPanel.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.GridView2.Appearance.HeaderPanel.Options.UseBackColor = True
        Me.GridView2.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridView2.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.GridView2.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridView2.Appearance.Row.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GridView2.Appearance.Row.ForeColor = System.Drawing.Color.Blue
        Me.GridView2.Appearance.Row.Options.UseFont = True
        Me.GridView2.Appearance.Row.Options.UseForeColor = True
        Me.GridView2.Appearance.Row.Options.UseTextOptions = True
        Me.GridView2.Appearance.Row.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridView2.Appearance.ViewCaption.BackColor = System.Drawing.Color.DarkSeaGreen
        Me.GridView2.Appearance.ViewCaption.BackColor2 = System.Drawing.Color.Honeydew
        Me.GridView2.Appearance.ViewCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GridView2.Appearance.ViewCaption.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.GridView2.Appearance.ViewCaption.Options.UseBackColor = True
        Me.GridView2.Appearance.ViewCaption.Options.UseFont = True
        Me.GridView2.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.GridView2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.Situacion_Visita, Me.FechaPrevista, Me.FechaRealizada, Me.NombreCliente, Me.InteresadoSINO, Me.LeGustoSINO, Me.NumRegCli, Me.NumRegInm, Me.NumRegVis})
        Me.GridView2.CustomizationFormBounds = New System.Drawing.Rectangle(1045, 618, 216, 164)
        Me.GridView2.GridControl = Me.GridControl_Lista_Visitas
        Me.GridView2.Name = "GridView2"
        Me.GridView2.OptionsBehavior.Editable = False
        Me.GridView2.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridView2.OptionsView.EnableAppearanceEvenRow = True
        Me.GridView2.OptionsView.ShowGroupPanel = False
        Me.GridView2.OptionsView.ShowIndicator = False
        Me.GridView2.OptionsView.ShowViewCaption = True
        Me.GridView2.PaintStyleName = "Flat"
        Me.GridView2.ViewCaption = "Visitas del Cliente"
        '
        'Situacion_Visita
        '
        Me.Situacion_Visita.Caption = "Situación Visita"
        Me.Situacion_Visita.FieldName = "Situacion_Visita"
        Me.Situacion_Visita.Name = "Situacion_Visita"
        Me.Situacion_Visita.Visible = True
        Me.Situacion_Visita.VisibleIndex = 0
        '
        'FechaPrevista
        '
        Me.FechaPrevista.Caption = "Fecha Prevista"
        Me.FechaPrevista.FieldName = "FechaPrevista"
        Me.FechaPrevista.Name = "FechaPrevista"
        Me.FechaPrevista.Visible = True
        Me.FechaPrevista.VisibleIndex = 1
        '
        'FechaRealizada
        '
        Me.FechaRealizada.Caption = "Fecha Realizada"
        Me.FechaRealizada.FieldName = "FechaRealizada"
        Me.FechaRealizada.Name = "FechaRealizada"
        Me.FechaRealizada.Visible = True
        Me.FechaRealizada.VisibleIndex = 2
        '
        'NombreCliente
        '
        Me.NombreCliente.Caption = "Nombre y Apellidos Cliente"
        Me.NombreCliente.FieldName = "NombreCliente"
        Me.NombreCliente.Name = "NombreCliente"
        Me.NombreCliente.Visible = True
        Me.NombreCliente.VisibleIndex = 3
        '
        'InteresadoSINO
        '
        Me.InteresadoSINO.Caption = "Interesado"
        Me.InteresadoSINO.FieldName = "InteresadoSINO"
        Me.InteresadoSINO.Name = "InteresadoSINO"
        Me.InteresadoSINO.Visible = True
        Me.InteresadoSINO.VisibleIndex = 4
        '
        'LeGustoSINO
        '
        Me.LeGustoSINO.Caption = "Le  Gustó"
        Me.LeGustoSINO.FieldName = "LeGustoSINO"
        Me.LeGustoSINO.Name = "LeGustoSINO"
        Me.LeGustoSINO.Visible = True
        Me.LeGustoSINO.VisibleIndex = 5
        '
        'NumRegCli
        '
        Me.NumRegCli.Caption = "NumRegCli"
        Me.NumRegCli.FieldName = "NumRegCli"
        Me.NumRegCli.Name = "NumRegCli"
        '
        'NumRegInm
        '
        Me.NumRegInm.Caption = "NumRegInm"
        Me.NumRegInm.FieldName = "NumRegInm"
        Me.NumRegInm.Name = "NumRegInm"
        '
        'NumRegVis
        '
        Me.NumRegVis.Caption = "NumRegVis"
        Me.NumRegVis.FieldName = "NumRegVis"
        Me.NumRegVis.Name = "NumRegVis"
        Me.NumRegVis.Visible = True
        Me.NumRegVis.VisibleIndex = 6
        '
        'SimpleButton10
        '
        Me.SimpleButton10.Appearance.BackColor = System.Drawing.Color.Black
        Me.SimpleButton10.Appearance.BackColor2 = System.Drawing.Color.Gainsboro
        Me.SimpleButton10.Appearance.ForeColor = System.Drawing.Color.White
        Me.SimpleButton10.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.SimpleButton10.Appearance.Options.UseBackColor = True
        Me.SimpleButton10.Appearance.Options.UseForeColor = True
        Me.SimpleButton10.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.SimpleButton10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SimpleButton10.Location = New System.Drawing.Point(148, 11)
        Me.SimpleButton10.Name = "SimpleButton10"
        Me.SimpleButton10.Size = New System.Drawing.Size(130, 18)
        Me.SimpleButton10.TabIndex = 219
        Me.SimpleButton10.Text = "Editar Visita"
        '
        'SimpleButton11
        '
        Me.SimpleButton11.Appearance.BackColor = System.Drawing.Color.Black
        Me.SimpleButton11.Appearance.BackColor2 = System.Drawing.Color.Gainsboro
        Me.SimpleButton11.Appearance.ForeColor = System.Drawing.Color.White
        Me.SimpleButton11.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.SimpleButton11.Appearance.Options.UseBackColor = True
        Me.SimpleButton11.Appearance.Options.UseForeColor = True
        Me.SimpleButton11.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.SimpleButton11.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SimpleButton11.Location = New System.Drawing.Point(12, 11)
        Me.SimpleButton11.Name = "SimpleButton11"
        Me.SimpleButton11.Size = New System.Drawing.Size(130, 18)
        Me.SimpleButton11.TabIndex = 218
        Me.SimpleButton11.Text = "Nueva Visita"
        '
        'XtraTabPage3
        '
        Me.XtraTabPage3.Appearance.Header.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XtraTabPage3.Appearance.Header.Options.UseFont = True
        Me.XtraTabPage3.Controls.Add(Me.SimpleButton2)
        Me.XtraTabPage3.Controls.Add(Me.ListView_InmueblesAlquiler)
        Me.XtraTabPage3.Name = "XtraTabPage3"
        Me.XtraTabPage3.Size = New System.Drawing.Size(801, 272)
        Me.XtraTabPage3.Text = "Inmuebles Alquilados"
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
        Me.SimpleButton2.Location = New System.Drawing.Point(8, 245)
        Me.SimpleButton2.Name = "SimpleButton2"
        Me.SimpleButton2.Size = New System.Drawing.Size(108, 18)
        Me.SimpleButton2.TabIndex = 139
        Me.SimpleButton2.Text = "Editar Inmueble"
        '
        'ListView_InmueblesAlquiler
        '
        Me.ListView_InmueblesAlquiler.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2, Me.ColumnHeader3, Me.ColumnHeader4, Me.ColumnHeader9})
        Me.ListView_InmueblesAlquiler.ForeColor = System.Drawing.Color.Blue
        Me.ListView_InmueblesAlquiler.FullRowSelect = True
        Me.ListView_InmueblesAlquiler.GridLines = True
        Me.ListView_InmueblesAlquiler.Location = New System.Drawing.Point(8, 8)
        Me.ListView_InmueblesAlquiler.MultiSelect = False
        Me.ListView_InmueblesAlquiler.Name = "ListView_InmueblesAlquiler"
        Me.ListView_InmueblesAlquiler.Size = New System.Drawing.Size(776, 231)
        Me.ListView_InmueblesAlquiler.TabIndex = 0
        Me.ListView_InmueblesAlquiler.UseCompatibleStateImageBehavior = False
        Me.ListView_InmueblesAlquiler.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "Referencia Inmueble"
        Me.ColumnHeader1.Width = 200
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "Tipo Inmueble"
        Me.ColumnHeader2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader2.Width = 200
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "Referencia Catastral"
        Me.ColumnHeader3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader3.Width = 200
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "Importe Alquiler"
        Me.ColumnHeader4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader4.Width = 150
        '
        'ColumnHeader9
        '
        Me.ColumnHeader9.Text = "Num"
        Me.ColumnHeader9.Width = 1
        '
        'XtraTabPage4
        '
        Me.XtraTabPage4.Appearance.Header.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XtraTabPage4.Appearance.Header.Options.UseFont = True
        Me.XtraTabPage4.Controls.Add(Me.SimpleButton1)
        Me.XtraTabPage4.Controls.Add(Me.ListView_InmueblesVenta)
        Me.XtraTabPage4.Name = "XtraTabPage4"
        Me.XtraTabPage4.Size = New System.Drawing.Size(801, 272)
        Me.XtraTabPage4.Text = "Inmuebles Comprados"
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
        Me.SimpleButton1.Location = New System.Drawing.Point(8, 245)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(108, 18)
        Me.SimpleButton1.TabIndex = 138
        Me.SimpleButton1.Text = "Editar Inmueble"
        '
        'ListView_InmueblesVenta
        '
        Me.ListView_InmueblesVenta.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader5, Me.ColumnHeader6, Me.ColumnHeader7, Me.ColumnHeader8, Me.ColumnHeader10})
        Me.ListView_InmueblesVenta.ForeColor = System.Drawing.Color.Blue
        Me.ListView_InmueblesVenta.FullRowSelect = True
        Me.ListView_InmueblesVenta.GridLines = True
        Me.ListView_InmueblesVenta.Location = New System.Drawing.Point(8, 8)
        Me.ListView_InmueblesVenta.MultiSelect = False
        Me.ListView_InmueblesVenta.Name = "ListView_InmueblesVenta"
        Me.ListView_InmueblesVenta.Size = New System.Drawing.Size(776, 231)
        Me.ListView_InmueblesVenta.TabIndex = 1
        Me.ListView_InmueblesVenta.UseCompatibleStateImageBehavior = False
        Me.ListView_InmueblesVenta.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader5
        '
        Me.ColumnHeader5.Text = "Referencia Inmueble"
        Me.ColumnHeader5.Width = 200
        '
        'ColumnHeader6
        '
        Me.ColumnHeader6.Text = "Tipo Inmueble"
        Me.ColumnHeader6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader6.Width = 200
        '
        'ColumnHeader7
        '
        Me.ColumnHeader7.Text = "Referencia Catastral"
        Me.ColumnHeader7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader7.Width = 200
        '
        'ColumnHeader8
        '
        Me.ColumnHeader8.Text = "Importe Venta"
        Me.ColumnHeader8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader8.Width = 150
        '
        'ColumnHeader10
        '
        Me.ColumnHeader10.Text = "Num"
        Me.ColumnHeader10.Width = 1
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(765, 167)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(49, 65)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox3.TabIndex = 203
        Me.PictureBox3.TabStop = False
        Me.ToolTipController1.SetTitle(Me.PictureBox3, "Pulse para Abrir las Notas de este Cliente")
        '
        'ToolTipController1
        '
        Me.ToolTipController1.AutoPopDelay = 1000
        '
        'Picture_AVISO
        '
        Me.Picture_AVISO.Image = Global.GarleMex.My.Resources.Resources.Avisos
        Me.Picture_AVISO.Location = New System.Drawing.Point(763, 111)
        Me.Picture_AVISO.Name = "Picture_AVISO"
        Me.Picture_AVISO.Size = New System.Drawing.Size(50, 50)
        Me.Picture_AVISO.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Picture_AVISO.TabIndex = 212
        Me.Picture_AVISO.TabStop = False
        Me.ToolTipController1.SetTitle(Me.Picture_AVISO, "Acceso al panel de Aviso de este Inmueble")
        '
        'CheckedListBox_Tipos_de_Inmuebles
        '
        Me.CheckedListBox_Tipos_de_Inmuebles.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.CheckedListBox_Tipos_de_Inmuebles.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.CheckedListBox_Tipos_de_Inmuebles.Appearance.Options.UseBackColor = True
        Me.CheckedListBox_Tipos_de_Inmuebles.Appearance.Options.UseFont = True
        Me.CheckedListBox_Tipos_de_Inmuebles.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.CheckedListBox_Tipos_de_Inmuebles.CheckOnClick = True
        Me.CheckedListBox_Tipos_de_Inmuebles.ColumnWidth = 120
        Me.CheckedListBox_Tipos_de_Inmuebles.Location = New System.Drawing.Point(12, 162)
        Me.CheckedListBox_Tipos_de_Inmuebles.MultiColumn = True
        Me.CheckedListBox_Tipos_de_Inmuebles.Name = "CheckedListBox_Tipos_de_Inmuebles"
        Me.CheckedListBox_Tipos_de_Inmuebles.Size = New System.Drawing.Size(746, 70)
        Me.CheckedListBox_Tipos_de_Inmuebles.TabIndex = 204
        '
        'SimpleButton12
        '
        Me.SimpleButton12.Appearance.BackColor = System.Drawing.Color.Black
        Me.SimpleButton12.Appearance.BackColor2 = System.Drawing.Color.Gainsboro
        Me.SimpleButton12.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.SimpleButton12.Appearance.ForeColor = System.Drawing.Color.White
        Me.SimpleButton12.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.SimpleButton12.Appearance.Options.UseBackColor = True
        Me.SimpleButton12.Appearance.Options.UseFont = True
        Me.SimpleButton12.Appearance.Options.UseForeColor = True
        Me.SimpleButton12.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.SimpleButton12.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SimpleButton12.Location = New System.Drawing.Point(414, 79)
        Me.SimpleButton12.Name = "SimpleButton12"
        Me.SimpleButton12.Size = New System.Drawing.Size(108, 27)
        Me.SimpleButton12.TabIndex = 206
        Me.SimpleButton12.Text = "Nueva Visita"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(239, 138)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(44, 13)
        Me.Label1.TabIndex = 207
        Me.Label1.Text = "Zona :"
        '
        'ComboBox_Zona
        '
        Me.ComboBox_Zona.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox_Zona.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ComboBox_Zona.FormattingEnabled = True
        Me.ComboBox_Zona.Location = New System.Drawing.Point(284, 135)
        Me.ComboBox_Zona.Name = "ComboBox_Zona"
        Me.ComboBox_Zona.Size = New System.Drawing.Size(176, 21)
        Me.ComboBox_Zona.TabIndex = 208
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(473, 138)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(116, 13)
        Me.Label2.TabIndex = 209
        Me.Label2.Text = "Grupo de Clientes :"
        '
        'ComboBox_GrupoClientes
        '
        Me.ComboBox_GrupoClientes.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox_GrupoClientes.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ComboBox_GrupoClientes.FormattingEnabled = True
        Me.ComboBox_GrupoClientes.Location = New System.Drawing.Point(591, 135)
        Me.ComboBox_GrupoClientes.Name = "ComboBox_GrupoClientes"
        Me.ComboBox_GrupoClientes.Size = New System.Drawing.Size(167, 21)
        Me.ComboBox_GrupoClientes.TabIndex = 210
        '
        'OpenFileDialog2
        '
        Me.OpenFileDialog2.FileName = "OpenFileDialog2"
        '
        'Timer_OpenFile2
        '
        '
        'Timer5
        '
        '
        'Timer_EsperandoDocumentoScaneado
        '
        Me.Timer_EsperandoDocumentoScaneado.Interval = 200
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
        Me.SimpleButton3.Location = New System.Drawing.Point(241, 84)
        Me.SimpleButton3.Name = "SimpleButton3"
        Me.SimpleButton3.Size = New System.Drawing.Size(108, 18)
        Me.SimpleButton3.TabIndex = 211
        Me.SimpleButton3.Text = "Borrar Cliente"
        '
        'Panel_AVISO
        '
        Me.Panel_AVISO.BackColor = System.Drawing.Color.PowderBlue
        Me.Panel_AVISO.Controls.Add(Me.ComboBox_Visita_Hora)
        Me.Panel_AVISO.Controls.Add(Me.SimpleButton15)
        Me.Panel_AVISO.Controls.Add(Me.TextBox_Visita_Texto)
        Me.Panel_AVISO.Controls.Add(Me.Label3)
        Me.Panel_AVISO.Controls.Add(Me.Label61)
        Me.Panel_AVISO.Controls.Add(Me.Date_Visita_Fecha)
        Me.Panel_AVISO.Controls.Add(Me.Label60)
        Me.Panel_AVISO.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Panel_AVISO.Location = New System.Drawing.Point(489, 5)
        Me.Panel_AVISO.Name = "Panel_AVISO"
        Me.Panel_AVISO.Size = New System.Drawing.Size(566, 76)
        Me.Panel_AVISO.TabIndex = 213
        Me.Panel_AVISO.TabStop = False
        Me.Panel_AVISO.Text = "AVISO"
        Me.Panel_AVISO.Visible = False
        '
        'ComboBox_Visita_Hora
        '
        Me.ComboBox_Visita_Hora.Location = New System.Drawing.Point(333, 20)
        Me.ComboBox_Visita_Hora.Name = "ComboBox_Visita_Hora"
        Me.ComboBox_Visita_Hora.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.ComboBox_Visita_Hora.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ComboBox_Visita_Hora.Properties.Appearance.Options.UseFont = True
        Me.ComboBox_Visita_Hora.Properties.Appearance.Options.UseForeColor = True
        Me.ComboBox_Visita_Hora.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ComboBox_Visita_Hora.Size = New System.Drawing.Size(63, 20)
        Me.ComboBox_Visita_Hora.TabIndex = 261
        '
        'SimpleButton15
        '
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
        '
        'TextBox_Visita_Texto
        '
        Me.TextBox_Visita_Texto.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Visita_Texto.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox_Visita_Texto.Location = New System.Drawing.Point(119, 46)
        Me.TextBox_Visita_Texto.MaxLength = 50
        Me.TextBox_Visita_Texto.Name = "TextBox_Visita_Texto"
        Me.TextBox_Visita_Texto.Size = New System.Drawing.Size(428, 20)
        Me.TextBox_Visita_Texto.TabIndex = 211
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(14, 49)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(103, 13)
        Me.Label3.TabIndex = 210
        Me.Label3.Text = "Texto del Aviso :"
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label61.ForeColor = System.Drawing.Color.Black
        Me.Label61.Location = New System.Drawing.Point(232, 23)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(98, 13)
        Me.Label61.TabIndex = 208
        Me.Label61.Text = "Hora del Aviso :"
        '
        'Date_Visita_Fecha
        '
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
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label60.ForeColor = System.Drawing.Color.Black
        Me.Label60.Location = New System.Drawing.Point(11, 23)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(106, 13)
        Me.Label60.TabIndex = 18
        Me.Label60.Text = "Fecha del Aviso :"
        '
        'Ficha_Cliente
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(829, 593)
        Me.Controls.Add(Me.Panel_AVISO)
        Me.Controls.Add(Me.Picture_AVISO)
        Me.Controls.Add(Me.SimpleButton3)
        Me.Controls.Add(Me.ComboBox_GrupoClientes)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.ComboBox_Zona)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.SimpleButton12)
        Me.Controls.Add(Me.CheckedListBox_Tipos_de_Inmuebles)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.XtraTabControl1)
        Me.Controls.Add(Me.PictureBox15)
        Me.Controls.Add(Me.Label_Situacion)
        Me.Controls.Add(Me.Label_UltVisita)
        Me.Controls.Add(Me.Date_UltimaVisita)
        Me.Controls.Add(Me.Label_Priemera_Visita)
        Me.Controls.Add(Me.Date_Fecha1Visita)
        Me.Controls.Add(Me.CheckBox_Avisar)
        Me.Controls.Add(Me.TextBox_Hasta)
        Me.Controls.Add(Me.Label_Y)
        Me.Controls.Add(Me.TextBox_Entre)
        Me.Controls.Add(Me.Label_importe_Comp)
        Me.Controls.Add(Me.Label_Interesado_en)
        Me.Controls.Add(Me.Label_Nombre_Cliente)
        Me.Controls.Add(Me.TextBox_Nombre_Cliente)
        Me.Controls.Add(Me.Combo_Interesado_en)
        Me.Controls.Add(Me.Picture_Impresora)
        Me.Controls.Add(Me.Button_Grabar_Cliente)
        Me.Controls.Add(Me.Button_CerrarBusqueda)
        Me.Controls.Add(Me.Button_Buscar_Inmueble)
        Me.Controls.Add(Me.Picture_LogoCliente)
        Me.Controls.Add(Me.Picture_logoLamb)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Ficha_Cliente"
        Me.Text = "Ficha de Cliente."
        CType(Me.Picture_Impresora, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Picture_LogoCliente, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Picture_logoLamb, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Date_Fecha1Visita.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Date_Fecha1Visita.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Date_UltimaVisita.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Date_UltimaVisita.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.XtraTabPage1.ResumeLayout(False)
        Me.XtraTabPage1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage5.ResumeLayout(False)
        Me.XtraTabPage5.PerformLayout()
        CType(Me.ProgressBarControl1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage2.ResumeLayout(False)
        CType(Me.GridControl_Lista_Visitas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage3.ResumeLayout(False)
        Me.XtraTabPage4.ResumeLayout(False)
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Picture_AVISO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckedListBox_Tipos_de_Inmuebles, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_AVISO.ResumeLayout(False)
        Me.Panel_AVISO.PerformLayout()
        CType(Me.ComboBox_Visita_Hora.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Date_Visita_Fecha.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Date_Visita_Fecha.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
