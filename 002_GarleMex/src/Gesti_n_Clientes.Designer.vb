<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Gestión_Clientes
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

    'NOTE: Las siguientes rutinas son obligatorias para el Diseñador de Windows Forms
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Gestión_Clientes))
        Me.Button_Editar_Seleccionado = New DevExpress.XtraEditors.SimpleButton
        Me.TextBox_Filtro = New System.Windows.Forms.TextBox
        Me.ComboBox_Tipo_Filtro = New System.Windows.Forms.ComboBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.TextBox_Entre2 = New System.Windows.Forms.TextBox
        Me.Label_Y = New System.Windows.Forms.Label
        Me.Label_Importe = New System.Windows.Forms.Label
        Me.TextBox_Entre1 = New System.Windows.Forms.TextBox
        Me.Combo_Tipo_Operacion = New System.Windows.Forms.ComboBox
        Me.Label_Tipo_Tipo_Operacion = New System.Windows.Forms.Label
        Me.Label1_Numero_Clientes = New System.Windows.Forms.Label
        Me.Label_Registros_Encontrados = New System.Windows.Forms.Label
        Me.Button_Aplicar_Filtro = New DevExpress.XtraEditors.SimpleButton
        Me.Button_NuevoCliente = New DevExpress.XtraEditors.SimpleButton
        Me.Button_CerrarBusqueda = New DevExpress.XtraEditors.SimpleButton
        Me.Picture_LogoCliente = New System.Windows.Forms.PictureBox
        Me.Picture_logoLamb = New System.Windows.Forms.PictureBox
        Me.Button_BuscarTodos = New DevExpress.XtraEditors.SimpleButton
        Me.comboCamposGenerico = New System.Windows.Forms.ComboBox
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.GridControl_Lista_Clientes = New DevExpress.XtraGrid.GridControl
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.Num = New DevExpress.XtraGrid.Columns.GridColumn
        Me.Picture_Impresora = New System.Windows.Forms.PictureBox
        Me.ToolTipController1 = New DevExpress.Utils.ToolTipController(Me.components)
        Me.ProgressBarControl1 = New DevExpress.XtraEditors.ProgressBarControl
        Me.Button_ModificarColumna = New DevExpress.XtraEditors.SimpleButton
        Me.Timer_ModificarColumna = New System.Windows.Forms.Timer(Me.components)
        Me.SimpleButton_EnviarSMS = New DevExpress.XtraEditors.SimpleButton
        Me.CheckedListBox_Tipos_de_Inmuebles = New DevExpress.XtraEditors.CheckedListBoxControl
        Me.Button_AsociarClientealaVisita = New DevExpress.XtraEditors.SimpleButton
        Me.CheckedListBox_EstadoCliente = New DevExpress.XtraEditors.CheckedListBoxControl
        Me.Button_InvertirSeleccion = New DevExpress.XtraEditors.SimpleButton
        Me.Label2 = New System.Windows.Forms.Label
        Me.ComboBox_Zona = New System.Windows.Forms.ComboBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.ComboBox_GrupoCliente = New System.Windows.Forms.ComboBox
        Me.Button_SeleccionarcomoInquilion = New DevExpress.XtraEditors.SimpleButton
        Me.Button_SeleccionarcomoComprador = New DevExpress.XtraEditors.SimpleButton
        CType(Me.Picture_LogoCliente, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picture_logoLamb, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl_Lista_Clientes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picture_Impresora, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProgressBarControl1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckedListBox_Tipos_de_Inmuebles, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckedListBox_EstadoCliente, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Button_Editar_Seleccionado
        '
        Me.Button_Editar_Seleccionado.Appearance.BackColor = System.Drawing.Color.Black
        Me.Button_Editar_Seleccionado.Appearance.BackColor2 = System.Drawing.Color.Gainsboro
        Me.Button_Editar_Seleccionado.Appearance.ForeColor = System.Drawing.Color.White
        Me.Button_Editar_Seleccionado.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.Button_Editar_Seleccionado.Appearance.Options.UseBackColor = True
        Me.Button_Editar_Seleccionado.Appearance.Options.UseForeColor = True
        Me.Button_Editar_Seleccionado.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.Button_Editar_Seleccionado.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_Editar_Seleccionado.Location = New System.Drawing.Point(696, 611)
        Me.Button_Editar_Seleccionado.Name = "Button_Editar_Seleccionado"
        Me.Button_Editar_Seleccionado.Size = New System.Drawing.Size(108, 18)
        Me.Button_Editar_Seleccionado.TabIndex = 129
        Me.Button_Editar_Seleccionado.Text = "Editar Cliente"
        '
        'TextBox_Filtro
        '
        Me.TextBox_Filtro.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Filtro.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox_Filtro.Location = New System.Drawing.Point(285, 131)
        Me.TextBox_Filtro.Name = "TextBox_Filtro"
        Me.TextBox_Filtro.Size = New System.Drawing.Size(400, 20)
        Me.TextBox_Filtro.TabIndex = 128
        '
        'ComboBox_Tipo_Filtro
        '
        Me.ComboBox_Tipo_Filtro.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox_Tipo_Filtro.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ComboBox_Tipo_Filtro.FormattingEnabled = True
        Me.ComboBox_Tipo_Filtro.Location = New System.Drawing.Point(103, 131)
        Me.ComboBox_Tipo_Filtro.Name = "ComboBox_Tipo_Filtro"
        Me.ComboBox_Tipo_Filtro.Size = New System.Drawing.Size(176, 21)
        Me.ComboBox_Tipo_Filtro.TabIndex = 127
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(24, 134)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(73, 13)
        Me.Label1.TabIndex = 126
        Me.Label1.Text = "Buscar Por:"
        '
        'TextBox_Entre2
        '
        Me.TextBox_Entre2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Entre2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox_Entre2.Location = New System.Drawing.Point(174, 206)
        Me.TextBox_Entre2.Name = "TextBox_Entre2"
        Me.TextBox_Entre2.Size = New System.Drawing.Size(103, 20)
        Me.TextBox_Entre2.TabIndex = 125
        '
        'Label_Y
        '
        Me.Label_Y.AutoSize = True
        Me.Label_Y.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Y.ForeColor = System.Drawing.Color.Black
        Me.Label_Y.Location = New System.Drawing.Point(158, 209)
        Me.Label_Y.Name = "Label_Y"
        Me.Label_Y.Size = New System.Drawing.Size(13, 13)
        Me.Label_Y.TabIndex = 124
        Me.Label_Y.Text = "y"
        '
        'Label_Importe
        '
        Me.Label_Importe.AutoSize = True
        Me.Label_Importe.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Importe.ForeColor = System.Drawing.Color.Black
        Me.Label_Importe.Location = New System.Drawing.Point(9, 185)
        Me.Label_Importe.Name = "Label_Importe"
        Me.Label_Importe.Size = New System.Drawing.Size(162, 13)
        Me.Label_Importe.TabIndex = 123
        Me.Label_Importe.Text = "Importe comprendido entre:"
        '
        'TextBox_Entre1
        '
        Me.TextBox_Entre1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Entre1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox_Entre1.Location = New System.Drawing.Point(174, 182)
        Me.TextBox_Entre1.Name = "TextBox_Entre1"
        Me.TextBox_Entre1.Size = New System.Drawing.Size(103, 20)
        Me.TextBox_Entre1.TabIndex = 122
        '
        'Combo_Tipo_Operacion
        '
        Me.Combo_Tipo_Operacion.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Combo_Tipo_Operacion.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Combo_Tipo_Operacion.FormattingEnabled = True
        Me.Combo_Tipo_Operacion.Location = New System.Drawing.Point(103, 157)
        Me.Combo_Tipo_Operacion.Name = "Combo_Tipo_Operacion"
        Me.Combo_Tipo_Operacion.Size = New System.Drawing.Size(176, 21)
        Me.Combo_Tipo_Operacion.TabIndex = 120
        '
        'Label_Tipo_Tipo_Operacion
        '
        Me.Label_Tipo_Tipo_Operacion.AutoSize = True
        Me.Label_Tipo_Tipo_Operacion.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Tipo_Tipo_Operacion.ForeColor = System.Drawing.Color.Black
        Me.Label_Tipo_Tipo_Operacion.Location = New System.Drawing.Point(8, 160)
        Me.Label_Tipo_Tipo_Operacion.Name = "Label_Tipo_Tipo_Operacion"
        Me.Label_Tipo_Tipo_Operacion.Size = New System.Drawing.Size(89, 13)
        Me.Label_Tipo_Tipo_Operacion.TabIndex = 118
        Me.Label_Tipo_Tipo_Operacion.Text = "Interesado en:"
        '
        'Label1_Numero_Clientes
        '
        Me.Label1_Numero_Clientes.AutoSize = True
        Me.Label1_Numero_Clientes.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1_Numero_Clientes.ForeColor = System.Drawing.Color.Red
        Me.Label1_Numero_Clientes.Location = New System.Drawing.Point(158, 608)
        Me.Label1_Numero_Clientes.Name = "Label1_Numero_Clientes"
        Me.Label1_Numero_Clientes.Size = New System.Drawing.Size(14, 13)
        Me.Label1_Numero_Clientes.TabIndex = 117
        Me.Label1_Numero_Clientes.Text = "0"
        '
        'Label_Registros_Encontrados
        '
        Me.Label_Registros_Encontrados.AutoSize = True
        Me.Label_Registros_Encontrados.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Registros_Encontrados.ForeColor = System.Drawing.Color.Black
        Me.Label_Registros_Encontrados.Location = New System.Drawing.Point(16, 608)
        Me.Label_Registros_Encontrados.Name = "Label_Registros_Encontrados"
        Me.Label_Registros_Encontrados.Size = New System.Drawing.Size(131, 13)
        Me.Label_Registros_Encontrados.TabIndex = 116
        Me.Label_Registros_Encontrados.Text = "Clientes Encontrados:"
        '
        'Button_Aplicar_Filtro
        '
        Me.Button_Aplicar_Filtro.Appearance.BackColor = System.Drawing.Color.Black
        Me.Button_Aplicar_Filtro.Appearance.BackColor2 = System.Drawing.Color.Gainsboro
        Me.Button_Aplicar_Filtro.Appearance.ForeColor = System.Drawing.Color.White
        Me.Button_Aplicar_Filtro.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.Button_Aplicar_Filtro.Appearance.Options.UseBackColor = True
        Me.Button_Aplicar_Filtro.Appearance.Options.UseForeColor = True
        Me.Button_Aplicar_Filtro.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.Button_Aplicar_Filtro.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_Aplicar_Filtro.Location = New System.Drawing.Point(696, 130)
        Me.Button_Aplicar_Filtro.Name = "Button_Aplicar_Filtro"
        Me.Button_Aplicar_Filtro.Size = New System.Drawing.Size(120, 21)
        Me.Button_Aplicar_Filtro.TabIndex = 115
        Me.Button_Aplicar_Filtro.Text = "Buscar Clientes"
        '
        'Button_NuevoCliente
        '
        Me.Button_NuevoCliente.Appearance.BackColor = System.Drawing.Color.Black
        Me.Button_NuevoCliente.Appearance.BackColor2 = System.Drawing.Color.Gainsboro
        Me.Button_NuevoCliente.Appearance.ForeColor = System.Drawing.Color.White
        Me.Button_NuevoCliente.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.Button_NuevoCliente.Appearance.Options.UseBackColor = True
        Me.Button_NuevoCliente.Appearance.Options.UseForeColor = True
        Me.Button_NuevoCliente.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.Button_NuevoCliente.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_NuevoCliente.Location = New System.Drawing.Point(123, 104)
        Me.Button_NuevoCliente.Name = "Button_NuevoCliente"
        Me.Button_NuevoCliente.Size = New System.Drawing.Size(115, 21)
        Me.Button_NuevoCliente.TabIndex = 113
        Me.Button_NuevoCliente.Text = "Nuevo Cliente"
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
        Me.Button_CerrarBusqueda.Location = New System.Drawing.Point(9, 104)
        Me.Button_CerrarBusqueda.Name = "Button_CerrarBusqueda"
        Me.Button_CerrarBusqueda.Size = New System.Drawing.Size(108, 21)
        Me.Button_CerrarBusqueda.TabIndex = 112
        Me.Button_CerrarBusqueda.Text = "Cerrar"
        '
        'Picture_LogoCliente
        '
        Me.Picture_LogoCliente.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Picture_LogoCliente.Image = CType(resources.GetObject("Picture_LogoCliente.Image"), System.Drawing.Image)
        Me.Picture_LogoCliente.Location = New System.Drawing.Point(12, 12)
        Me.Picture_LogoCliente.Name = "Picture_LogoCliente"
        Me.Picture_LogoCliente.Size = New System.Drawing.Size(120, 61)
        Me.Picture_LogoCliente.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Picture_LogoCliente.TabIndex = 131
        Me.Picture_LogoCliente.TabStop = False
        '
        'Picture_logoLamb
        '
        Me.Picture_logoLamb.Image = My.Resources.Resources.Logo_CiontrolWebColor
        Me.Picture_logoLamb.Location = New System.Drawing.Point(779, 14)
        Me.Picture_logoLamb.Name = "Picture_logoLamb"
        Me.Picture_logoLamb.Size = New System.Drawing.Size(120, 56)
        Me.Picture_logoLamb.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Picture_logoLamb.TabIndex = 109
        Me.Picture_logoLamb.TabStop = False
        '
        'Button_BuscarTodos
        '
        Me.Button_BuscarTodos.Appearance.BackColor = System.Drawing.Color.Black
        Me.Button_BuscarTodos.Appearance.BackColor2 = System.Drawing.Color.Gainsboro
        Me.Button_BuscarTodos.Appearance.ForeColor = System.Drawing.Color.White
        Me.Button_BuscarTodos.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.Button_BuscarTodos.Appearance.Options.UseBackColor = True
        Me.Button_BuscarTodos.Appearance.Options.UseForeColor = True
        Me.Button_BuscarTodos.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.Button_BuscarTodos.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_BuscarTodos.Location = New System.Drawing.Point(247, 104)
        Me.Button_BuscarTodos.Name = "Button_BuscarTodos"
        Me.Button_BuscarTodos.Size = New System.Drawing.Size(159, 21)
        Me.Button_BuscarTodos.TabIndex = 132
        Me.Button_BuscarTodos.Text = "Listar Todo los Clientes"
        '
        'comboCamposGenerico
        '
        Me.comboCamposGenerico.BackColor = System.Drawing.Color.Beige
        Me.comboCamposGenerico.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.comboCamposGenerico.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.comboCamposGenerico.FormattingEnabled = True
        Me.comboCamposGenerico.Location = New System.Drawing.Point(528, 82)
        Me.comboCamposGenerico.Name = "comboCamposGenerico"
        Me.comboCamposGenerico.Size = New System.Drawing.Size(230, 21)
        Me.comboCamposGenerico.TabIndex = 150
        Me.comboCamposGenerico.Visible = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(384, 9)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(109, 91)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 152
        Me.PictureBox1.TabStop = False
        '
        'GridControl_Lista_Clientes
        '
        Me.GridControl_Lista_Clientes.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridControl_Lista_Clientes.Location = New System.Drawing.Point(11, 333)
        Me.GridControl_Lista_Clientes.MainView = Me.GridView1
        Me.GridControl_Lista_Clientes.Name = "GridControl_Lista_Clientes"
        Me.GridControl_Lista_Clientes.Size = New System.Drawing.Size(893, 272)
        Me.GridControl_Lista_Clientes.TabIndex = 153
        Me.GridControl_Lista_Clientes.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.Appearance.EvenRow.BackColor = System.Drawing.Color.Honeydew
        Me.GridView1.Appearance.EvenRow.BackColor2 = System.Drawing.Color.White
        Me.GridView1.Appearance.EvenRow.Options.UseBackColor = True
        Me.GridView1.Appearance.HeaderPanel.BackColor = System.Drawing.Color.Gold
        Me.GridView1.Appearance.HeaderPanel.BackColor2 = System.Drawing.Color.Ivory
        Me.GridView1.Appearance.HeaderPanel.BorderColor = System.Drawing.Color.Gold
        Me.GridView1.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GridView1.Appearance.HeaderPanel.ForeColor = System.Drawing.Color.Black
        Me.GridView1.Appearance.HeaderPanel.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.GridView1.Appearance.HeaderPanel.Options.UseBackColor = True
        Me.GridView1.Appearance.HeaderPanel.Options.UseBorderColor = True
        Me.GridView1.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridView1.Appearance.HeaderPanel.Options.UseForeColor = True
        Me.GridView1.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.GridView1.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridView1.Appearance.HideSelectionRow.BackColor = System.Drawing.Color.DeepSkyBlue
        Me.GridView1.Appearance.HideSelectionRow.ForeColor = System.Drawing.Color.White
        Me.GridView1.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.GridView1.Appearance.HideSelectionRow.Options.UseForeColor = True
        Me.GridView1.Appearance.Row.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GridView1.Appearance.Row.ForeColor = System.Drawing.Color.Blue
        Me.GridView1.Appearance.Row.Options.UseFont = True
        Me.GridView1.Appearance.Row.Options.UseForeColor = True
        Me.GridView1.Appearance.Row.Options.UseTextOptions = True
        Me.GridView1.Appearance.Row.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridView1.Appearance.SelectedRow.BackColor = System.Drawing.Color.DeepSkyBlue
        Me.GridView1.Appearance.SelectedRow.ForeColor = System.Drawing.Color.White
        Me.GridView1.Appearance.SelectedRow.Options.UseBackColor = True
        Me.GridView1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn1, Me.GridColumn2, Me.GridColumn3, Me.GridColumn4, Me.GridColumn5, Me.Num})
        Me.GridView1.CustomizationFormBounds = New System.Drawing.Rectangle(1045, 618, 216, 164)
        Me.GridView1.GridControl = Me.GridControl_Lista_Clientes
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsBehavior.Editable = False
        Me.GridView1.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridView1.OptionsView.EnableAppearanceEvenRow = True
        Me.GridView1.OptionsView.ShowGroupPanel = False
        Me.GridView1.OptionsView.ShowIndicator = False
        Me.GridView1.PaintStyleName = "Flat"
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "Nombre y Apellidos"
        Me.GridColumn1.FieldName = "GridColumn1"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 0
        Me.GridColumn1.Width = 184
        '
        'GridColumn2
        '
        Me.GridColumn2.Caption = "Le interesa"
        Me.GridColumn2.FieldName = "GridColumn2"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 1
        Me.GridColumn2.Width = 218
        '
        'GridColumn3
        '
        Me.GridColumn3.Caption = "Presupuesto"
        Me.GridColumn3.FieldName = "GridColumn3"
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 2
        Me.GridColumn3.Width = 172
        '
        'GridColumn4
        '
        Me.GridColumn4.Caption = "Teléfono"
        Me.GridColumn4.FieldName = "GridColumn4"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 3
        Me.GridColumn4.Width = 172
        '
        'GridColumn5
        '
        Me.GridColumn5.Caption = "eMail"
        Me.GridColumn5.FieldName = "GridColumn5"
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.Visible = True
        Me.GridColumn5.VisibleIndex = 4
        Me.GridColumn5.Width = 175
        '
        'Num
        '
        Me.Num.Caption = "Num"
        Me.Num.FieldName = "Num"
        Me.Num.Name = "Num"
        '
        'Picture_Impresora
        '
        Me.Picture_Impresora.Image = CType(resources.GetObject("Picture_Impresora.Image"), System.Drawing.Image)
        Me.Picture_Impresora.Location = New System.Drawing.Point(843, 611)
        Me.Picture_Impresora.Name = "Picture_Impresora"
        Me.Picture_Impresora.Size = New System.Drawing.Size(56, 39)
        Me.Picture_Impresora.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Picture_Impresora.TabIndex = 154
        Me.Picture_Impresora.TabStop = False
        '
        'ToolTipController1
        '
        Me.ToolTipController1.AutoPopDelay = 1000
        '
        'ProgressBarControl1
        '
        Me.ProgressBarControl1.Location = New System.Drawing.Point(11, 313)
        Me.ProgressBarControl1.Name = "ProgressBarControl1"
        Me.ProgressBarControl1.Properties.Appearance.BackColor = System.Drawing.Color.LimeGreen
        Me.ProgressBarControl1.Properties.Appearance.BackColor2 = System.Drawing.Color.Honeydew
        Me.ProgressBarControl1.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.ProgressBarControl1.Properties.PercentView = False
        Me.ProgressBarControl1.Size = New System.Drawing.Size(893, 16)
        Me.ProgressBarControl1.TabIndex = 189
        '
        'Button_ModificarColumna
        '
        Me.Button_ModificarColumna.Appearance.BackColor = System.Drawing.Color.Black
        Me.Button_ModificarColumna.Appearance.BackColor2 = System.Drawing.Color.Gainsboro
        Me.Button_ModificarColumna.Appearance.ForeColor = System.Drawing.Color.White
        Me.Button_ModificarColumna.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.Button_ModificarColumna.Appearance.Options.UseBackColor = True
        Me.Button_ModificarColumna.Appearance.Options.UseForeColor = True
        Me.Button_ModificarColumna.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.Button_ModificarColumna.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_ModificarColumna.Location = New System.Drawing.Point(577, 49)
        Me.Button_ModificarColumna.Name = "Button_ModificarColumna"
        Me.Button_ModificarColumna.Size = New System.Drawing.Size(126, 21)
        Me.Button_ModificarColumna.TabIndex = 190
        Me.Button_ModificarColumna.Text = "Modificar Columna"
        Me.Button_ModificarColumna.Visible = False
        '
        'Timer_ModificarColumna
        '
        Me.Timer_ModificarColumna.Interval = 2000
        '
        'SimpleButton_EnviarSMS
        '
        Me.SimpleButton_EnviarSMS.Appearance.BackColor = System.Drawing.Color.Black
        Me.SimpleButton_EnviarSMS.Appearance.BackColor2 = System.Drawing.Color.Gainsboro
        Me.SimpleButton_EnviarSMS.Appearance.ForeColor = System.Drawing.Color.White
        Me.SimpleButton_EnviarSMS.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.SimpleButton_EnviarSMS.Appearance.Options.UseBackColor = True
        Me.SimpleButton_EnviarSMS.Appearance.Options.UseForeColor = True
        Me.SimpleButton_EnviarSMS.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.SimpleButton_EnviarSMS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SimpleButton_EnviarSMS.Location = New System.Drawing.Point(696, 639)
        Me.SimpleButton_EnviarSMS.Name = "SimpleButton_EnviarSMS"
        Me.SimpleButton_EnviarSMS.Size = New System.Drawing.Size(108, 18)
        Me.SimpleButton_EnviarSMS.TabIndex = 192
        Me.SimpleButton_EnviarSMS.Text = "Enviar SMS"
        '
        'CheckedListBox_Tipos_de_Inmuebles
        '
        Me.CheckedListBox_Tipos_de_Inmuebles.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.CheckedListBox_Tipos_de_Inmuebles.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.CheckedListBox_Tipos_de_Inmuebles.Appearance.Options.UseBackColor = True
        Me.CheckedListBox_Tipos_de_Inmuebles.Appearance.Options.UseFont = True
        Me.CheckedListBox_Tipos_de_Inmuebles.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.CheckedListBox_Tipos_de_Inmuebles.CheckOnClick = True
        Me.CheckedListBox_Tipos_de_Inmuebles.ColumnWidth = 150
        Me.CheckedListBox_Tipos_de_Inmuebles.Location = New System.Drawing.Point(9, 232)
        Me.CheckedListBox_Tipos_de_Inmuebles.MultiColumn = True
        Me.CheckedListBox_Tipos_de_Inmuebles.Name = "CheckedListBox_Tipos_de_Inmuebles"
        Me.CheckedListBox_Tipos_de_Inmuebles.Size = New System.Drawing.Size(893, 73)
        Me.CheckedListBox_Tipos_de_Inmuebles.TabIndex = 193
        '
        'Button_AsociarClientealaVisita
        '
        Me.Button_AsociarClientealaVisita.Appearance.BackColor = System.Drawing.Color.Black
        Me.Button_AsociarClientealaVisita.Appearance.BackColor2 = System.Drawing.Color.Gainsboro
        Me.Button_AsociarClientealaVisita.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Button_AsociarClientealaVisita.Appearance.ForeColor = System.Drawing.Color.White
        Me.Button_AsociarClientealaVisita.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.Button_AsociarClientealaVisita.Appearance.Options.UseBackColor = True
        Me.Button_AsociarClientealaVisita.Appearance.Options.UseFont = True
        Me.Button_AsociarClientealaVisita.Appearance.Options.UseForeColor = True
        Me.Button_AsociarClientealaVisita.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.Button_AsociarClientealaVisita.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_AsociarClientealaVisita.Location = New System.Drawing.Point(285, 627)
        Me.Button_AsociarClientealaVisita.Name = "Button_AsociarClientealaVisita"
        Me.Button_AsociarClientealaVisita.Size = New System.Drawing.Size(267, 25)
        Me.Button_AsociarClientealaVisita.TabIndex = 194
        Me.Button_AsociarClientealaVisita.Text = "Asociar Cliente Seleccionado a la Visita"
        Me.Button_AsociarClientealaVisita.Visible = False
        '
        'CheckedListBox_EstadoCliente
        '
        Me.CheckedListBox_EstadoCliente.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.CheckedListBox_EstadoCliente.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.CheckedListBox_EstadoCliente.Appearance.Options.UseBackColor = True
        Me.CheckedListBox_EstadoCliente.Appearance.Options.UseFont = True
        Me.CheckedListBox_EstadoCliente.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.CheckedListBox_EstadoCliente.CheckOnClick = True
        Me.CheckedListBox_EstadoCliente.ColumnWidth = 320
        Me.CheckedListBox_EstadoCliente.HighlightedItemStyle = DevExpress.XtraEditors.HighlightStyle.Standard
        Me.CheckedListBox_EstadoCliente.HotTrackSelectMode = DevExpress.XtraEditors.HotTrackSelectMode.SelectItemOnHotTrackEx
        Me.CheckedListBox_EstadoCliente.Items.AddRange(New DevExpress.XtraEditors.Controls.CheckedListBoxItem() {New DevExpress.XtraEditors.Controls.CheckedListBoxItem("Pendientes", "Listar Clientes Interesados en Comprar o Alquilar", System.Windows.Forms.CheckState.Checked), New DevExpress.XtraEditors.Controls.CheckedListBoxItem("Compraron", "Listar Clientes que han Comprado"), New DevExpress.XtraEditors.Controls.CheckedListBoxItem("Alquilados", "Listar Clientes que se han Alquilado"), New DevExpress.XtraEditors.Controls.CheckedListBoxItem("Descartados", "Listar Clientes que se han Descartado")})
        Me.CheckedListBox_EstadoCliente.Location = New System.Drawing.Point(593, 157)
        Me.CheckedListBox_EstadoCliente.MultiColumn = True
        Me.CheckedListBox_EstadoCliente.Name = "CheckedListBox_EstadoCliente"
        Me.CheckedListBox_EstadoCliente.Size = New System.Drawing.Size(309, 70)
        Me.CheckedListBox_EstadoCliente.TabIndex = 218
        '
        'Button_InvertirSeleccion
        '
        Me.Button_InvertirSeleccion.Appearance.BackColor = System.Drawing.Color.Black
        Me.Button_InvertirSeleccion.Appearance.BackColor2 = System.Drawing.Color.Gainsboro
        Me.Button_InvertirSeleccion.Appearance.ForeColor = System.Drawing.Color.White
        Me.Button_InvertirSeleccion.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.Button_InvertirSeleccion.Appearance.Options.UseBackColor = True
        Me.Button_InvertirSeleccion.Appearance.Options.UseForeColor = True
        Me.Button_InvertirSeleccion.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.Button_InvertirSeleccion.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_InvertirSeleccion.Location = New System.Drawing.Point(12, 211)
        Me.Button_InvertirSeleccion.Name = "Button_InvertirSeleccion"
        Me.Button_InvertirSeleccion.Size = New System.Drawing.Size(100, 18)
        Me.Button_InvertirSeleccion.TabIndex = 219
        Me.Button_InvertirSeleccion.Text = "Inverir Selección"
        Me.Button_InvertirSeleccion.Visible = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(301, 160)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(74, 13)
        Me.Label2.TabIndex = 220
        Me.Label2.Text = "en la zona :"
        '
        'ComboBox_Zona
        '
        Me.ComboBox_Zona.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox_Zona.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ComboBox_Zona.FormattingEnabled = True
        Me.ComboBox_Zona.Location = New System.Drawing.Point(381, 157)
        Me.ComboBox_Zona.Name = "ComboBox_Zona"
        Me.ComboBox_Zona.Size = New System.Drawing.Size(203, 21)
        Me.ComboBox_Zona.TabIndex = 221
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(283, 185)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(92, 13)
        Me.Label3.TabIndex = 222
        Me.Label3.Text = "Grupo Cliente :"
        '
        'ComboBox_GrupoCliente
        '
        Me.ComboBox_GrupoCliente.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox_GrupoCliente.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ComboBox_GrupoCliente.FormattingEnabled = True
        Me.ComboBox_GrupoCliente.Location = New System.Drawing.Point(381, 182)
        Me.ComboBox_GrupoCliente.Name = "ComboBox_GrupoCliente"
        Me.ComboBox_GrupoCliente.Size = New System.Drawing.Size(203, 21)
        Me.ComboBox_GrupoCliente.TabIndex = 223
        '
        'Button_SeleccionarcomoInquilion
        '
        Me.Button_SeleccionarcomoInquilion.Appearance.BackColor = System.Drawing.Color.Black
        Me.Button_SeleccionarcomoInquilion.Appearance.BackColor2 = System.Drawing.Color.Gainsboro
        Me.Button_SeleccionarcomoInquilion.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Button_SeleccionarcomoInquilion.Appearance.ForeColor = System.Drawing.Color.White
        Me.Button_SeleccionarcomoInquilion.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.Button_SeleccionarcomoInquilion.Appearance.Options.UseBackColor = True
        Me.Button_SeleccionarcomoInquilion.Appearance.Options.UseFont = True
        Me.Button_SeleccionarcomoInquilion.Appearance.Options.UseForeColor = True
        Me.Button_SeleccionarcomoInquilion.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.Button_SeleccionarcomoInquilion.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_SeleccionarcomoInquilion.Location = New System.Drawing.Point(12, 627)
        Me.Button_SeleccionarcomoInquilion.Name = "Button_SeleccionarcomoInquilion"
        Me.Button_SeleccionarcomoInquilion.Size = New System.Drawing.Size(267, 25)
        Me.Button_SeleccionarcomoInquilion.TabIndex = 224
        Me.Button_SeleccionarcomoInquilion.Text = "Seleccionar Cliente como Inquilino"
        Me.Button_SeleccionarcomoInquilion.Visible = False
        '
        'Button_SeleccionarcomoComprador
        '
        Me.Button_SeleccionarcomoComprador.Appearance.BackColor = System.Drawing.Color.Black
        Me.Button_SeleccionarcomoComprador.Appearance.BackColor2 = System.Drawing.Color.Gainsboro
        Me.Button_SeleccionarcomoComprador.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Button_SeleccionarcomoComprador.Appearance.ForeColor = System.Drawing.Color.White
        Me.Button_SeleccionarcomoComprador.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.Button_SeleccionarcomoComprador.Appearance.Options.UseBackColor = True
        Me.Button_SeleccionarcomoComprador.Appearance.Options.UseFont = True
        Me.Button_SeleccionarcomoComprador.Appearance.Options.UseForeColor = True
        Me.Button_SeleccionarcomoComprador.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.Button_SeleccionarcomoComprador.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_SeleccionarcomoComprador.Location = New System.Drawing.Point(12, 627)
        Me.Button_SeleccionarcomoComprador.Name = "Button_SeleccionarcomoComprador"
        Me.Button_SeleccionarcomoComprador.Size = New System.Drawing.Size(267, 25)
        Me.Button_SeleccionarcomoComprador.TabIndex = 225
        Me.Button_SeleccionarcomoComprador.Text = "Seleccionar Cliente como Comprador"
        Me.Button_SeleccionarcomoComprador.Visible = False
        '
        'Gestión_Clientes
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(916, 669)
        Me.Controls.Add(Me.Button_SeleccionarcomoComprador)
        Me.Controls.Add(Me.Button_SeleccionarcomoInquilion)
        Me.Controls.Add(Me.ComboBox_GrupoCliente)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.ComboBox_Zona)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Button_InvertirSeleccion)
        Me.Controls.Add(Me.CheckedListBox_EstadoCliente)
        Me.Controls.Add(Me.Button_AsociarClientealaVisita)
        Me.Controls.Add(Me.CheckedListBox_Tipos_de_Inmuebles)
        Me.Controls.Add(Me.SimpleButton_EnviarSMS)
        Me.Controls.Add(Me.comboCamposGenerico)
        Me.Controls.Add(Me.Button_ModificarColumna)
        Me.Controls.Add(Me.ProgressBarControl1)
        Me.Controls.Add(Me.Picture_Impresora)
        Me.Controls.Add(Me.GridControl_Lista_Clientes)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Button_BuscarTodos)
        Me.Controls.Add(Me.Picture_LogoCliente)
        Me.Controls.Add(Me.Button_Editar_Seleccionado)
        Me.Controls.Add(Me.TextBox_Filtro)
        Me.Controls.Add(Me.ComboBox_Tipo_Filtro)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TextBox_Entre2)
        Me.Controls.Add(Me.Label_Y)
        Me.Controls.Add(Me.Label_Importe)
        Me.Controls.Add(Me.TextBox_Entre1)
        Me.Controls.Add(Me.Combo_Tipo_Operacion)
        Me.Controls.Add(Me.Label_Tipo_Tipo_Operacion)
        Me.Controls.Add(Me.Label1_Numero_Clientes)
        Me.Controls.Add(Me.Label_Registros_Encontrados)
        Me.Controls.Add(Me.Button_Aplicar_Filtro)
        Me.Controls.Add(Me.Button_NuevoCliente)
        Me.Controls.Add(Me.Button_CerrarBusqueda)
        Me.Controls.Add(Me.Picture_logoLamb)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Gestión_Clientes"
        Me.Text = "Clientes"
        CType(Me.Picture_LogoCliente, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Picture_logoLamb, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl_Lista_Clientes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Picture_Impresora, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProgressBarControl1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckedListBox_Tipos_de_Inmuebles, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckedListBox_EstadoCliente, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Button_SeleccionarcomoInquilion As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Button_SeleccionarcomoComprador As DevExpress.XtraEditors.SimpleButton
End Class
