<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Gestion_Inmuebles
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

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Gestion_Inmuebles))
        Me.CheckedListBoxControl1 = New DevExpress.XtraEditors.CheckedListBoxControl
        Me.Button_CerrarInmueble = New DevExpress.XtraEditors.SimpleButton
        Me.Picture_brilaLia = New System.Windows.Forms.PictureBox
        Me.Picture_LogoCliente = New System.Windows.Forms.PictureBox
        Me.Button_Nuevo = New DevExpress.XtraEditors.SimpleButton
        Me.Picture_Impresora = New System.Windows.Forms.PictureBox
        Me.Button_Editar_Seleccionado = New DevExpress.XtraEditors.SimpleButton
        Me.Label1_Numero_Inmuebles = New System.Windows.Forms.Label
        Me.Label_Registros_Encontrados = New System.Windows.Forms.Label
        Me.Button_Aplicar_Filtro = New DevExpress.XtraEditors.SimpleButton
        Me.TextBox_Criterio = New System.Windows.Forms.TextBox
        Me.Combo_Tipo_Busqueda = New System.Windows.Forms.ComboBox
        Me.Label_Buscar_por = New System.Windows.Forms.Label
        Me.ComboBox_Situacion_Inmueble = New System.Windows.Forms.ComboBox
        Me.Label_Situacion_Inmueble = New System.Windows.Forms.Label
        Me.Timer_Refrescar_Inmuebles = New System.Windows.Forms.Timer(Me.components)
        Me.Button_VerTodo = New DevExpress.XtraEditors.SimpleButton
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument
        Me.comboCamposGenerico = New System.Windows.Forms.ComboBox
        Me.GridControl_Lista_Inmuebles = New DevExpress.XtraGrid.GridControl
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.Num = New DevExpress.XtraGrid.Columns.GridColumn
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.Button_ModificarColumna = New DevExpress.XtraEditors.SimpleButton
        Me.Timer_ModificarColumna = New System.Windows.Forms.Timer(Me.components)
        Me.Button1 = New System.Windows.Forms.Button
        Me.ProgressBarControl1 = New DevExpress.XtraEditors.ProgressBarControl
        Me.Button2 = New System.Windows.Forms.Button
        Me.ToolTipController1 = New DevExpress.Utils.ToolTipController(Me.components)
        Me.CheckedListBox_Tipos_de_Inmuebles = New DevExpress.XtraEditors.CheckedListBoxControl
        Me.Button_AsociarInmueblealaVisita = New DevExpress.XtraEditors.SimpleButton
        Me.Button_InvertirSeleccion = New DevExpress.XtraEditors.SimpleButton
        Me.Label1 = New System.Windows.Forms.Label
        Me.ComboBox_Zona = New System.Windows.Forms.ComboBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.ComboBox_Dormitorios = New System.Windows.Forms.ComboBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.ComboBox_Baños = New System.Windows.Forms.ComboBox
        CType(Me.CheckedListBoxControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picture_brilaLia, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picture_LogoCliente, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picture_Impresora, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl_Lista_Inmuebles, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProgressBarControl1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckedListBox_Tipos_de_Inmuebles, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'CheckedListBoxControl1
        '
        Me.CheckedListBoxControl1.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.CheckedListBoxControl1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.CheckedListBoxControl1.Appearance.Options.UseBackColor = True
        Me.CheckedListBoxControl1.Appearance.Options.UseFont = True
        Me.CheckedListBoxControl1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.CheckedListBoxControl1.CheckOnClick = True
        Me.CheckedListBoxControl1.ColumnWidth = 115
        Me.CheckedListBoxControl1.HighlightedItemStyle = DevExpress.XtraEditors.HighlightStyle.Standard
        Me.CheckedListBoxControl1.HotTrackSelectMode = DevExpress.XtraEditors.HotTrackSelectMode.SelectItemOnHotTrackEx
        Me.CheckedListBoxControl1.Items.AddRange(New DevExpress.XtraEditors.Controls.CheckedListBoxItem() {New DevExpress.XtraEditors.Controls.CheckedListBoxItem("T", "Todas", System.Windows.Forms.CheckState.Checked), New DevExpress.XtraEditors.Controls.CheckedListBoxItem("4", "4ª Planta"), New DevExpress.XtraEditors.Controls.CheckedListBoxItem("0", "Planta Baja"), New DevExpress.XtraEditors.Controls.CheckedListBoxItem("5", "5ª Planta"), New DevExpress.XtraEditors.Controls.CheckedListBoxItem("1", "1ª Planta"), New DevExpress.XtraEditors.Controls.CheckedListBoxItem("6", "6ª Planta"), New DevExpress.XtraEditors.Controls.CheckedListBoxItem("2", "2ª Planta"), New DevExpress.XtraEditors.Controls.CheckedListBoxItem("7", "7ª Planta"), New DevExpress.XtraEditors.Controls.CheckedListBoxItem("3", "3ª Planta"), New DevExpress.XtraEditors.Controls.CheckedListBoxItem("8", "8ª Planta o Sup.")})
        Me.CheckedListBoxControl1.Location = New System.Drawing.Point(313, 155)
        Me.CheckedListBoxControl1.MultiColumn = True
        Me.CheckedListBoxControl1.Name = "CheckedListBoxControl1"
        Me.CheckedListBoxControl1.Size = New System.Drawing.Size(623, 39)
        Me.CheckedListBoxControl1.TabIndex = 175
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
        Me.Button_CerrarInmueble.Location = New System.Drawing.Point(11, 105)
        Me.Button_CerrarInmueble.Name = "Button_CerrarInmueble"
        Me.Button_CerrarInmueble.Size = New System.Drawing.Size(108, 21)
        Me.Button_CerrarInmueble.TabIndex = 25
        Me.Button_CerrarInmueble.Text = "Cerrar"
        '
        'Picture_brilaLia
        '
        Me.Picture_brilaLia.Image = My.Resources.Resources.Logo_CiontrolWebColor
        Me.Picture_brilaLia.Location = New System.Drawing.Point(820, 12)
        Me.Picture_brilaLia.Name = "Picture_brilaLia"
        Me.Picture_brilaLia.Size = New System.Drawing.Size(120, 56)
        Me.Picture_brilaLia.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Picture_brilaLia.TabIndex = 22
        Me.Picture_brilaLia.TabStop = False
        '
        'Picture_LogoCliente
        '
        Me.Picture_LogoCliente.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Picture_LogoCliente.Image = CType(resources.GetObject("Picture_LogoCliente.Image"), System.Drawing.Image)
        Me.Picture_LogoCliente.Location = New System.Drawing.Point(12, 12)
        Me.Picture_LogoCliente.Name = "Picture_LogoCliente"
        Me.Picture_LogoCliente.Size = New System.Drawing.Size(120, 61)
        Me.Picture_LogoCliente.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Picture_LogoCliente.TabIndex = 21
        Me.Picture_LogoCliente.TabStop = False
        '
        'Button_Nuevo
        '
        Me.Button_Nuevo.Appearance.BackColor = System.Drawing.Color.Black
        Me.Button_Nuevo.Appearance.BackColor2 = System.Drawing.Color.Gainsboro
        Me.Button_Nuevo.Appearance.ForeColor = System.Drawing.Color.White
        Me.Button_Nuevo.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.Button_Nuevo.Appearance.Options.UseBackColor = True
        Me.Button_Nuevo.Appearance.Options.UseForeColor = True
        Me.Button_Nuevo.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.Button_Nuevo.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_Nuevo.Location = New System.Drawing.Point(125, 105)
        Me.Button_Nuevo.Name = "Button_Nuevo"
        Me.Button_Nuevo.Size = New System.Drawing.Size(108, 21)
        Me.Button_Nuevo.TabIndex = 26
        Me.Button_Nuevo.Text = "Nuevo Inmueble"
        '
        'Picture_Impresora
        '
        Me.Picture_Impresora.Image = CType(resources.GetObject("Picture_Impresora.Image"), System.Drawing.Image)
        Me.Picture_Impresora.Location = New System.Drawing.Point(891, 590)
        Me.Picture_Impresora.Name = "Picture_Impresora"
        Me.Picture_Impresora.Size = New System.Drawing.Size(45, 29)
        Me.Picture_Impresora.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Picture_Impresora.TabIndex = 136
        Me.Picture_Impresora.TabStop = False
        Me.ToolTipController1.SetTitle(Me.Picture_Impresora, "Imprimir Lista")
        Me.ToolTipController1.SetToolTip(Me.Picture_Impresora, "Imprimir Lista")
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
        Me.Button_Editar_Seleccionado.Location = New System.Drawing.Point(702, 595)
        Me.Button_Editar_Seleccionado.Name = "Button_Editar_Seleccionado"
        Me.Button_Editar_Seleccionado.Size = New System.Drawing.Size(108, 21)
        Me.Button_Editar_Seleccionado.TabIndex = 135
        Me.Button_Editar_Seleccionado.Text = "Editar Inmueble"
        '
        'Label1_Numero_Inmuebles
        '
        Me.Label1_Numero_Inmuebles.AutoSize = True
        Me.Label1_Numero_Inmuebles.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1_Numero_Inmuebles.ForeColor = System.Drawing.Color.Red
        Me.Label1_Numero_Inmuebles.Location = New System.Drawing.Point(157, 595)
        Me.Label1_Numero_Inmuebles.Name = "Label1_Numero_Inmuebles"
        Me.Label1_Numero_Inmuebles.Size = New System.Drawing.Size(14, 13)
        Me.Label1_Numero_Inmuebles.TabIndex = 134
        Me.Label1_Numero_Inmuebles.Text = "0"
        '
        'Label_Registros_Encontrados
        '
        Me.Label_Registros_Encontrados.AutoSize = True
        Me.Label_Registros_Encontrados.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Registros_Encontrados.ForeColor = System.Drawing.Color.Black
        Me.Label_Registros_Encontrados.Location = New System.Drawing.Point(8, 595)
        Me.Label_Registros_Encontrados.Name = "Label_Registros_Encontrados"
        Me.Label_Registros_Encontrados.Size = New System.Drawing.Size(143, 13)
        Me.Label_Registros_Encontrados.TabIndex = 133
        Me.Label_Registros_Encontrados.Text = "Inmuebles Encontrados:"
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
        Me.Button_Aplicar_Filtro.Location = New System.Drawing.Point(659, 132)
        Me.Button_Aplicar_Filtro.Name = "Button_Aplicar_Filtro"
        Me.Button_Aplicar_Filtro.Size = New System.Drawing.Size(159, 21)
        Me.Button_Aplicar_Filtro.TabIndex = 132
        Me.Button_Aplicar_Filtro.Text = "Buscar Inmuebles"
        '
        'TextBox_Criterio
        '
        Me.TextBox_Criterio.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Criterio.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox_Criterio.Location = New System.Drawing.Point(305, 132)
        Me.TextBox_Criterio.Name = "TextBox_Criterio"
        Me.TextBox_Criterio.Size = New System.Drawing.Size(348, 20)
        Me.TextBox_Criterio.TabIndex = 139
        '
        'Combo_Tipo_Busqueda
        '
        Me.Combo_Tipo_Busqueda.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Combo_Tipo_Busqueda.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Combo_Tipo_Busqueda.FormattingEnabled = True
        Me.Combo_Tipo_Busqueda.Location = New System.Drawing.Point(91, 132)
        Me.Combo_Tipo_Busqueda.Name = "Combo_Tipo_Busqueda"
        Me.Combo_Tipo_Busqueda.Size = New System.Drawing.Size(208, 21)
        Me.Combo_Tipo_Busqueda.Sorted = True
        Me.Combo_Tipo_Busqueda.TabIndex = 138
        '
        'Label_Buscar_por
        '
        Me.Label_Buscar_por.AutoSize = True
        Me.Label_Buscar_por.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Buscar_por.ForeColor = System.Drawing.Color.Black
        Me.Label_Buscar_por.Location = New System.Drawing.Point(13, 135)
        Me.Label_Buscar_por.Name = "Label_Buscar_por"
        Me.Label_Buscar_por.Size = New System.Drawing.Size(72, 13)
        Me.Label_Buscar_por.TabIndex = 137
        Me.Label_Buscar_por.Text = "Buscar por:"
        '
        'ComboBox_Situacion_Inmueble
        '
        Me.ComboBox_Situacion_Inmueble.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox_Situacion_Inmueble.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ComboBox_Situacion_Inmueble.FormattingEnabled = True
        Me.ComboBox_Situacion_Inmueble.Location = New System.Drawing.Point(159, 163)
        Me.ComboBox_Situacion_Inmueble.Name = "ComboBox_Situacion_Inmueble"
        Me.ComboBox_Situacion_Inmueble.Size = New System.Drawing.Size(140, 21)
        Me.ComboBox_Situacion_Inmueble.Sorted = True
        Me.ComboBox_Situacion_Inmueble.TabIndex = 142
        '
        'Label_Situacion_Inmueble
        '
        Me.Label_Situacion_Inmueble.AutoSize = True
        Me.Label_Situacion_Inmueble.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Situacion_Inmueble.ForeColor = System.Drawing.Color.Black
        Me.Label_Situacion_Inmueble.Location = New System.Drawing.Point(13, 166)
        Me.Label_Situacion_Inmueble.Name = "Label_Situacion_Inmueble"
        Me.Label_Situacion_Inmueble.Size = New System.Drawing.Size(140, 13)
        Me.Label_Situacion_Inmueble.TabIndex = 143
        Me.Label_Situacion_Inmueble.Text = "Situación del Inmueble:"
        '
        'Timer_Refrescar_Inmuebles
        '
        '
        'Button_VerTodo
        '
        Me.Button_VerTodo.Appearance.BackColor = System.Drawing.Color.Black
        Me.Button_VerTodo.Appearance.BackColor2 = System.Drawing.Color.Gainsboro
        Me.Button_VerTodo.Appearance.ForeColor = System.Drawing.Color.White
        Me.Button_VerTodo.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.Button_VerTodo.Appearance.Options.UseBackColor = True
        Me.Button_VerTodo.Appearance.Options.UseForeColor = True
        Me.Button_VerTodo.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.Button_VerTodo.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_VerTodo.Location = New System.Drawing.Point(239, 105)
        Me.Button_VerTodo.Name = "Button_VerTodo"
        Me.Button_VerTodo.Size = New System.Drawing.Size(159, 21)
        Me.Button_VerTodo.TabIndex = 147
        Me.Button_VerTodo.Text = "Listar Todo los Inmuebles"
        '
        'comboCamposGenerico
        '
        Me.comboCamposGenerico.BackColor = System.Drawing.Color.Beige
        Me.comboCamposGenerico.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.comboCamposGenerico.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.comboCamposGenerico.FormattingEnabled = True
        Me.comboCamposGenerico.Location = New System.Drawing.Point(566, 47)
        Me.comboCamposGenerico.Name = "comboCamposGenerico"
        Me.comboCamposGenerico.Size = New System.Drawing.Size(230, 21)
        Me.comboCamposGenerico.TabIndex = 149
        Me.comboCamposGenerico.Visible = False
        '
        'GridControl_Lista_Inmuebles
        '
        Me.GridControl_Lista_Inmuebles.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridControl_Lista_Inmuebles.Location = New System.Drawing.Point(11, 317)
        Me.GridControl_Lista_Inmuebles.MainView = Me.GridView1
        Me.GridControl_Lista_Inmuebles.Name = "GridControl_Lista_Inmuebles"
        Me.GridControl_Lista_Inmuebles.Size = New System.Drawing.Size(925, 272)
        Me.GridControl_Lista_Inmuebles.TabIndex = 150
        Me.GridControl_Lista_Inmuebles.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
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
        Me.GridView1.GridControl = Me.GridControl_Lista_Inmuebles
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
        Me.GridColumn1.Caption = "Propietario"
        Me.GridColumn1.FieldName = "GridColumn1"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 0
        Me.GridColumn1.Width = 184
        '
        'GridColumn2
        '
        Me.GridColumn2.Caption = "Precio Venta"
        Me.GridColumn2.FieldName = "GridColumn2"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 1
        Me.GridColumn2.Width = 218
        '
        'GridColumn3
        '
        Me.GridColumn3.Caption = "Metros Construidos"
        Me.GridColumn3.FieldName = "GridColumn3"
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 2
        Me.GridColumn3.Width = 172
        '
        'GridColumn4
        '
        Me.GridColumn4.Caption = "Tipo Inmueble"
        Me.GridColumn4.FieldName = "GridColumn4"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 3
        Me.GridColumn4.Width = 172
        '
        'GridColumn5
        '
        Me.GridColumn5.Caption = "Año Construcción"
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
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(413, 9)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(135, 105)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 151
        Me.PictureBox1.TabStop = False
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
        Me.Button_ModificarColumna.Location = New System.Drawing.Point(628, 78)
        Me.Button_ModificarColumna.Name = "Button_ModificarColumna"
        Me.Button_ModificarColumna.Size = New System.Drawing.Size(126, 21)
        Me.Button_ModificarColumna.TabIndex = 152
        Me.Button_ModificarColumna.Text = "Modificar Columna"
        Me.Button_ModificarColumna.Visible = False
        '
        'Timer_ModificarColumna
        '
        Me.Timer_ModificarColumna.Interval = 2000
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(218, 12)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(136, 24)
        Me.Button1.TabIndex = 171
        Me.Button1.Text = "Button1"
        Me.Button1.UseVisualStyleBackColor = True
        Me.Button1.Visible = False
        '
        'ProgressBarControl1
        '
        Me.ProgressBarControl1.Location = New System.Drawing.Point(11, 300)
        Me.ProgressBarControl1.Name = "ProgressBarControl1"
        Me.ProgressBarControl1.Properties.Appearance.BackColor = System.Drawing.Color.LimeGreen
        Me.ProgressBarControl1.Properties.Appearance.BackColor2 = System.Drawing.Color.Honeydew
        Me.ProgressBarControl1.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.ProgressBarControl1.Properties.PercentView = False
        Me.ProgressBarControl1.Size = New System.Drawing.Size(925, 13)
        Me.ProgressBarControl1.TabIndex = 172
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(219, 42)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(136, 24)
        Me.Button2.TabIndex = 173
        Me.Button2.Text = "Button2"
        Me.Button2.UseVisualStyleBackColor = True
        Me.Button2.Visible = False
        '
        'ToolTipController1
        '
        Me.ToolTipController1.AutoPopDelay = 1000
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
        Me.CheckedListBox_Tipos_de_Inmuebles.Location = New System.Drawing.Point(11, 223)
        Me.CheckedListBox_Tipos_de_Inmuebles.MultiColumn = True
        Me.CheckedListBox_Tipos_de_Inmuebles.Name = "CheckedListBox_Tipos_de_Inmuebles"
        Me.CheckedListBox_Tipos_de_Inmuebles.Size = New System.Drawing.Size(925, 73)
        Me.CheckedListBox_Tipos_de_Inmuebles.TabIndex = 174
        '
        'Button_AsociarInmueblealaVisita
        '
        Me.Button_AsociarInmueblealaVisita.Appearance.BackColor = System.Drawing.Color.Black
        Me.Button_AsociarInmueblealaVisita.Appearance.BackColor2 = System.Drawing.Color.Gainsboro
        Me.Button_AsociarInmueblealaVisita.Appearance.ForeColor = System.Drawing.Color.White
        Me.Button_AsociarInmueblealaVisita.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.Button_AsociarInmueblealaVisita.Appearance.Options.UseBackColor = True
        Me.Button_AsociarInmueblealaVisita.Appearance.Options.UseForeColor = True
        Me.Button_AsociarInmueblealaVisita.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.Button_AsociarInmueblealaVisita.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_AsociarInmueblealaVisita.Location = New System.Drawing.Point(463, 595)
        Me.Button_AsociarInmueblealaVisita.Name = "Button_AsociarInmueblealaVisita"
        Me.Button_AsociarInmueblealaVisita.Size = New System.Drawing.Size(221, 21)
        Me.Button_AsociarInmueblealaVisita.TabIndex = 195
        Me.Button_AsociarInmueblealaVisita.Text = "Asociar Inmueble Seleccionado a la Visita"
        Me.Button_AsociarInmueblealaVisita.Visible = False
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
        Me.Button_InvertirSeleccion.Location = New System.Drawing.Point(800, 210)
        Me.Button_InvertirSeleccion.Name = "Button_InvertirSeleccion"
        Me.Button_InvertirSeleccion.Size = New System.Drawing.Size(100, 18)
        Me.Button_InvertirSeleccion.TabIndex = 196
        Me.Button_InvertirSeleccion.Text = "Inverir Selección"
        Me.Button_InvertirSeleccion.Visible = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(12, 199)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(77, 13)
        Me.Label1.TabIndex = 197
        Me.Label1.Text = "En la Zona :"
        '
        'ComboBox_Zona
        '
        Me.ComboBox_Zona.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox_Zona.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ComboBox_Zona.FormattingEnabled = True
        Me.ComboBox_Zona.Location = New System.Drawing.Point(91, 194)
        Me.ComboBox_Zona.Name = "ComboBox_Zona"
        Me.ComboBox_Zona.Size = New System.Drawing.Size(208, 21)
        Me.ComboBox_Zona.Sorted = True
        Me.ComboBox_Zona.TabIndex = 198
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(310, 199)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(78, 13)
        Me.Label2.TabIndex = 199
        Me.Label2.Text = "Dormitorios :"
        '
        'ComboBox_Dormitorios
        '
        Me.ComboBox_Dormitorios.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox_Dormitorios.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ComboBox_Dormitorios.FormattingEnabled = True
        Me.ComboBox_Dormitorios.Location = New System.Drawing.Point(394, 195)
        Me.ComboBox_Dormitorios.Name = "ComboBox_Dormitorios"
        Me.ComboBox_Dormitorios.Size = New System.Drawing.Size(61, 21)
        Me.ComboBox_Dormitorios.Sorted = True
        Me.ComboBox_Dormitorios.TabIndex = 200
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(470, 199)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(50, 13)
        Me.Label3.TabIndex = 201
        Me.Label3.Text = "Baños :"
        '
        'ComboBox_Baños
        '
        Me.ComboBox_Baños.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox_Baños.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ComboBox_Baños.FormattingEnabled = True
        Me.ComboBox_Baños.Location = New System.Drawing.Point(526, 195)
        Me.ComboBox_Baños.Name = "ComboBox_Baños"
        Me.ComboBox_Baños.Size = New System.Drawing.Size(61, 21)
        Me.ComboBox_Baños.Sorted = True
        Me.ComboBox_Baños.TabIndex = 202
        '
        'Gestion_Inmuebles
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(953, 620)
        Me.Controls.Add(Me.ComboBox_Baños)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.ComboBox_Dormitorios)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.ComboBox_Zona)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Button_InvertirSeleccion)
        Me.Controls.Add(Me.Button_AsociarInmueblealaVisita)
        Me.Controls.Add(Me.CheckedListBoxControl1)
        Me.Controls.Add(Me.CheckedListBox_Tipos_de_Inmuebles)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.ProgressBarControl1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Button_ModificarColumna)
        Me.Controls.Add(Me.comboCamposGenerico)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.GridControl_Lista_Inmuebles)
        Me.Controls.Add(Me.Button_VerTodo)
        Me.Controls.Add(Me.Label_Situacion_Inmueble)
        Me.Controls.Add(Me.ComboBox_Situacion_Inmueble)
        Me.Controls.Add(Me.TextBox_Criterio)
        Me.Controls.Add(Me.Combo_Tipo_Busqueda)
        Me.Controls.Add(Me.Label_Buscar_por)
        Me.Controls.Add(Me.Picture_Impresora)
        Me.Controls.Add(Me.Button_Editar_Seleccionado)
        Me.Controls.Add(Me.Label1_Numero_Inmuebles)
        Me.Controls.Add(Me.Label_Registros_Encontrados)
        Me.Controls.Add(Me.Button_Aplicar_Filtro)
        Me.Controls.Add(Me.Button_Nuevo)
        Me.Controls.Add(Me.Button_CerrarInmueble)
        Me.Controls.Add(Me.Picture_brilaLia)
        Me.Controls.Add(Me.Picture_LogoCliente)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimumSize = New System.Drawing.Size(969, 591)
        Me.Name = "Gestion_Inmuebles"
        Me.Text = "Gestion de Inmuebles."
        CType(Me.CheckedListBoxControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Picture_brilaLia, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Picture_LogoCliente, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Picture_Impresora, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl_Lista_Inmuebles, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProgressBarControl1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckedListBox_Tipos_de_Inmuebles, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Picture_brilaLia As System.Windows.Forms.PictureBox
End Class
