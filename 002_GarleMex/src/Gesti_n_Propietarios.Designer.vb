<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Gestión_Propietarios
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Gestión_Propietarios))
        Me.GridControl_Lista_Propietarios = New DevExpress.XtraGrid.GridControl
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.Nombre_Apellidos = New DevExpress.XtraGrid.Columns.GridColumn
        Me.NIF_CIF = New DevExpress.XtraGrid.Columns.GridColumn
        Me.Telefono = New DevExpress.XtraGrid.Columns.GridColumn
        Me.EMail = New DevExpress.XtraGrid.Columns.GridColumn
        Me.Num = New DevExpress.XtraGrid.Columns.GridColumn
        Me.RepositoryItemButtonEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit
        Me.Picture_LogoCliente = New System.Windows.Forms.PictureBox
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.Picture_logoLamb = New System.Windows.Forms.PictureBox
        Me.Button_BuscarTodos = New DevExpress.XtraEditors.SimpleButton
        Me.Button_NuevoCliente = New DevExpress.XtraEditors.SimpleButton
        Me.Button_CerrarBusqueda = New DevExpress.XtraEditors.SimpleButton
        Me.TextBox_Filtro = New System.Windows.Forms.TextBox
        Me.ComboBox_Tipo_Filtro = New System.Windows.Forms.ComboBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Button_Aplicar_Filtro = New DevExpress.XtraEditors.SimpleButton
        Me.ProgressBarControl1 = New DevExpress.XtraEditors.ProgressBarControl
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.FechaAlta = New DevExpress.XtraGrid.Columns.GridColumn
        Me.SituacionInmueble = New DevExpress.XtraGrid.Columns.GridColumn
        Me.TipoInmueble = New DevExpress.XtraGrid.Columns.GridColumn
        Me.ImporteVenta = New DevExpress.XtraGrid.Columns.GridColumn
        Me.ImporteAlquiler = New DevExpress.XtraGrid.Columns.GridColumn
        Me.ReferenciaInmueble = New DevExpress.XtraGrid.Columns.GridColumn
        Me.NumInmueble = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridControl_Lista_InmueblesPropietarios = New DevExpress.XtraGrid.GridControl
        Me.Button_Editar_Seleccionado = New DevExpress.XtraEditors.SimpleButton
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton
        Me.PictureBox_Flecha = New System.Windows.Forms.PictureBox
        Me.Button_NuevoInmueblePropietario = New DevExpress.XtraEditors.SimpleButton
        Me.SimpleButton_BorraPropietario = New DevExpress.XtraEditors.SimpleButton
        Me.Button_Agergar_a_Inmueble = New DevExpress.XtraEditors.SimpleButton
        CType(Me.GridControl_Lista_Propietarios, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemButtonEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picture_LogoCliente, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picture_logoLamb, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProgressBarControl1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl_Lista_InmueblesPropietarios, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox_Flecha, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GridControl_Lista_Propietarios
        '
        Me.GridControl_Lista_Propietarios.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridControl_Lista_Propietarios.Location = New System.Drawing.Point(11, 190)
        Me.GridControl_Lista_Propietarios.MainView = Me.GridView1
        Me.GridControl_Lista_Propietarios.Name = "GridControl_Lista_Propietarios"
        Me.GridControl_Lista_Propietarios.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemButtonEdit1})
        Me.GridControl_Lista_Propietarios.Size = New System.Drawing.Size(893, 243)
        Me.GridControl_Lista_Propietarios.TabIndex = 214
        Me.GridControl_Lista_Propietarios.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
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
        Me.GridView1.Appearance.ViewCaption.BackColor = System.Drawing.Color.Gold
        Me.GridView1.Appearance.ViewCaption.BackColor2 = System.Drawing.Color.White
        Me.GridView1.Appearance.ViewCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GridView1.Appearance.ViewCaption.ForeColor = System.Drawing.Color.Black
        Me.GridView1.Appearance.ViewCaption.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.GridView1.Appearance.ViewCaption.Options.UseBackColor = True
        Me.GridView1.Appearance.ViewCaption.Options.UseFont = True
        Me.GridView1.Appearance.ViewCaption.Options.UseForeColor = True
        Me.GridView1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.Nombre_Apellidos, Me.NIF_CIF, Me.Telefono, Me.EMail, Me.Num})
        Me.GridView1.CustomizationFormBounds = New System.Drawing.Rectangle(1045, 618, 216, 164)
        Me.GridView1.GridControl = Me.GridControl_Lista_Propietarios
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsBehavior.Editable = False
        Me.GridView1.OptionsView.ShowAutoFilterRow = True
        Me.GridView1.OptionsView.ShowGroupPanel = False
        Me.GridView1.OptionsView.ShowViewCaption = True
        Me.GridView1.PaintStyleName = "Flat"
        Me.GridView1.ViewCaption = "Propietarios"
        '
        'Nombre_Apellidos
        '
        Me.Nombre_Apellidos.Caption = "Nombre y Apellidos"
        Me.Nombre_Apellidos.FieldName = "Nombre_Apellidos"
        Me.Nombre_Apellidos.Name = "Nombre_Apellidos"
        Me.Nombre_Apellidos.Visible = True
        Me.Nombre_Apellidos.VisibleIndex = 0
        Me.Nombre_Apellidos.Width = 300
        '
        'NIF_CIF
        '
        Me.NIF_CIF.Caption = "N.I.F/C.I.F."
        Me.NIF_CIF.FieldName = "NIF_CIF"
        Me.NIF_CIF.Name = "NIF_CIF"
        Me.NIF_CIF.Visible = True
        Me.NIF_CIF.VisibleIndex = 1
        Me.NIF_CIF.Width = 150
        '
        'Telefono
        '
        Me.Telefono.Caption = "Teléfono"
        Me.Telefono.FieldName = "Telefono"
        Me.Telefono.Name = "Telefono"
        Me.Telefono.Visible = True
        Me.Telefono.VisibleIndex = 2
        Me.Telefono.Width = 150
        '
        'EMail
        '
        Me.EMail.Caption = "eMail"
        Me.EMail.FieldName = "EMail"
        Me.EMail.Name = "EMail"
        Me.EMail.Visible = True
        Me.EMail.VisibleIndex = 3
        Me.EMail.Width = 291
        '
        'Num
        '
        Me.Num.Caption = "Num"
        Me.Num.FieldName = "Num"
        Me.Num.Name = "Num"
        '
        'RepositoryItemButtonEdit1
        '
        Me.RepositoryItemButtonEdit1.AutoHeight = False
        Me.RepositoryItemButtonEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.RepositoryItemButtonEdit1.Name = "RepositoryItemButtonEdit1"
        '
        'Picture_LogoCliente
        '
        Me.Picture_LogoCliente.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Picture_LogoCliente.Image = CType(resources.GetObject("Picture_LogoCliente.Image"), System.Drawing.Image)
        Me.Picture_LogoCliente.Location = New System.Drawing.Point(12, 12)
        Me.Picture_LogoCliente.Name = "Picture_LogoCliente"
        Me.Picture_LogoCliente.Size = New System.Drawing.Size(120, 61)
        Me.Picture_LogoCliente.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Picture_LogoCliente.TabIndex = 132
        Me.Picture_LogoCliente.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.Propietarios_Normal
        Me.PictureBox1.Location = New System.Drawing.Point(362, 3)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(109, 91)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 153
        Me.PictureBox1.TabStop = False
        '
        'Picture_logoLamb
        '
        Me.Picture_logoLamb.Image = My.Resources.Resources.Logo_CiontrolWebColor
        Me.Picture_logoLamb.Location = New System.Drawing.Point(784, 12)
        Me.Picture_logoLamb.Name = "Picture_logoLamb"
        Me.Picture_logoLamb.Size = New System.Drawing.Size(120, 56)
        Me.Picture_logoLamb.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Picture_logoLamb.TabIndex = 154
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
        Me.Button_BuscarTodos.Location = New System.Drawing.Point(138, 114)
        Me.Button_BuscarTodos.Name = "Button_BuscarTodos"
        Me.Button_BuscarTodos.Size = New System.Drawing.Size(159, 21)
        Me.Button_BuscarTodos.TabIndex = 157
        Me.Button_BuscarTodos.Text = "Listar Todo los Propietarios"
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
        Me.Button_NuevoCliente.Location = New System.Drawing.Point(675, 439)
        Me.Button_NuevoCliente.Name = "Button_NuevoCliente"
        Me.Button_NuevoCliente.Size = New System.Drawing.Size(115, 21)
        Me.Button_NuevoCliente.TabIndex = 156
        Me.Button_NuevoCliente.Text = "Nuevo Propietario"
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
        Me.Button_CerrarBusqueda.Location = New System.Drawing.Point(24, 114)
        Me.Button_CerrarBusqueda.Name = "Button_CerrarBusqueda"
        Me.Button_CerrarBusqueda.Size = New System.Drawing.Size(108, 21)
        Me.Button_CerrarBusqueda.TabIndex = 155
        Me.Button_CerrarBusqueda.Text = "Cerrar"
        '
        'TextBox_Filtro
        '
        Me.TextBox_Filtro.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Filtro.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox_Filtro.Location = New System.Drawing.Point(294, 141)
        Me.TextBox_Filtro.Name = "TextBox_Filtro"
        Me.TextBox_Filtro.Size = New System.Drawing.Size(400, 20)
        Me.TextBox_Filtro.TabIndex = 194
        '
        'ComboBox_Tipo_Filtro
        '
        Me.ComboBox_Tipo_Filtro.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox_Tipo_Filtro.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ComboBox_Tipo_Filtro.FormattingEnabled = True
        Me.ComboBox_Tipo_Filtro.Location = New System.Drawing.Point(112, 141)
        Me.ComboBox_Tipo_Filtro.Name = "ComboBox_Tipo_Filtro"
        Me.ComboBox_Tipo_Filtro.Size = New System.Drawing.Size(176, 21)
        Me.ComboBox_Tipo_Filtro.TabIndex = 193
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(33, 144)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(73, 13)
        Me.Label1.TabIndex = 192
        Me.Label1.Text = "Buscar Por:"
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
        Me.Button_Aplicar_Filtro.Location = New System.Drawing.Point(705, 140)
        Me.Button_Aplicar_Filtro.Name = "Button_Aplicar_Filtro"
        Me.Button_Aplicar_Filtro.Size = New System.Drawing.Size(120, 21)
        Me.Button_Aplicar_Filtro.TabIndex = 189
        Me.Button_Aplicar_Filtro.Text = "Buscar Propietarios"
        '
        'ProgressBarControl1
        '
        Me.ProgressBarControl1.Location = New System.Drawing.Point(11, 168)
        Me.ProgressBarControl1.Name = "ProgressBarControl1"
        Me.ProgressBarControl1.Properties.Appearance.BackColor = System.Drawing.Color.LimeGreen
        Me.ProgressBarControl1.Properties.Appearance.BackColor2 = System.Drawing.Color.Honeydew
        Me.ProgressBarControl1.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.ProgressBarControl1.Properties.PercentView = False
        Me.ProgressBarControl1.Size = New System.Drawing.Size(893, 16)
        Me.ProgressBarControl1.TabIndex = 213
        '
        'GridView2
        '
        Me.GridView2.Appearance.EvenRow.BackColor = System.Drawing.Color.Honeydew
        Me.GridView2.Appearance.EvenRow.BackColor2 = System.Drawing.Color.White
        Me.GridView2.Appearance.EvenRow.Options.UseBackColor = True
        Me.GridView2.Appearance.HeaderPanel.BackColor = System.Drawing.Color.Gold
        Me.GridView2.Appearance.HeaderPanel.BackColor2 = System.Drawing.Color.Ivory
        Me.GridView2.Appearance.HeaderPanel.BorderColor = System.Drawing.Color.Gold
        Me.GridView2.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GridView2.Appearance.HeaderPanel.ForeColor = System.Drawing.Color.Black
        Me.GridView2.Appearance.HeaderPanel.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.GridView2.Appearance.HeaderPanel.Options.UseBackColor = True
        Me.GridView2.Appearance.HeaderPanel.Options.UseBorderColor = True
        Me.GridView2.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridView2.Appearance.HeaderPanel.Options.UseForeColor = True
        Me.GridView2.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.GridView2.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridView2.Appearance.HideSelectionRow.BackColor = System.Drawing.Color.DeepSkyBlue
        Me.GridView2.Appearance.HideSelectionRow.ForeColor = System.Drawing.Color.White
        Me.GridView2.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.GridView2.Appearance.HideSelectionRow.Options.UseForeColor = True
        Me.GridView2.Appearance.Row.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GridView2.Appearance.Row.ForeColor = System.Drawing.Color.Blue
        Me.GridView2.Appearance.Row.Options.UseFont = True
        Me.GridView2.Appearance.Row.Options.UseForeColor = True
        Me.GridView2.Appearance.Row.Options.UseTextOptions = True
        Me.GridView2.Appearance.Row.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridView2.Appearance.SelectedRow.BackColor = System.Drawing.Color.DeepSkyBlue
        Me.GridView2.Appearance.SelectedRow.ForeColor = System.Drawing.Color.White
        Me.GridView2.Appearance.SelectedRow.Options.UseBackColor = True
        Me.GridView2.Appearance.ViewCaption.BackColor = System.Drawing.Color.Gold
        Me.GridView2.Appearance.ViewCaption.BackColor2 = System.Drawing.Color.White
        Me.GridView2.Appearance.ViewCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GridView2.Appearance.ViewCaption.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.GridView2.Appearance.ViewCaption.Options.UseBackColor = True
        Me.GridView2.Appearance.ViewCaption.Options.UseFont = True
        Me.GridView2.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.GridView2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.FechaAlta, Me.SituacionInmueble, Me.TipoInmueble, Me.ImporteVenta, Me.ImporteAlquiler, Me.ReferenciaInmueble, Me.NumInmueble})
        Me.GridView2.CustomizationFormBounds = New System.Drawing.Rectangle(1045, 618, 216, 164)
        Me.GridView2.GridControl = Me.GridControl_Lista_InmueblesPropietarios
        Me.GridView2.Name = "GridView2"
        Me.GridView2.OptionsBehavior.Editable = False
        Me.GridView2.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridView2.OptionsView.EnableAppearanceEvenRow = True
        Me.GridView2.OptionsView.ShowGroupPanel = False
        Me.GridView2.OptionsView.ShowIndicator = False
        Me.GridView2.OptionsView.ShowViewCaption = True
        Me.GridView2.PaintStyleName = "Flat"
        Me.GridView2.ViewCaption = "Inmuebles del Propietario"
        '
        'FechaAlta
        '
        Me.FechaAlta.Caption = "Fecha de Alta"
        Me.FechaAlta.FieldName = "FechaAlta"
        Me.FechaAlta.Name = "FechaAlta"
        Me.FechaAlta.Visible = True
        Me.FechaAlta.VisibleIndex = 0
        Me.FechaAlta.Width = 88
        '
        'SituacionInmueble
        '
        Me.SituacionInmueble.Caption = "Situación Inmueble"
        Me.SituacionInmueble.FieldName = "SituacionInmueble"
        Me.SituacionInmueble.Name = "SituacionInmueble"
        Me.SituacionInmueble.Visible = True
        Me.SituacionInmueble.VisibleIndex = 1
        Me.SituacionInmueble.Width = 120
        '
        'TipoInmueble
        '
        Me.TipoInmueble.Caption = "Tipo Inmueble"
        Me.TipoInmueble.FieldName = "TipoInmueble"
        Me.TipoInmueble.Name = "TipoInmueble"
        Me.TipoInmueble.Visible = True
        Me.TipoInmueble.VisibleIndex = 2
        Me.TipoInmueble.Width = 120
        '
        'ImporteVenta
        '
        Me.ImporteVenta.Caption = "Importe Venta"
        Me.ImporteVenta.FieldName = "ImporteVenta"
        Me.ImporteVenta.Name = "ImporteVenta"
        Me.ImporteVenta.Visible = True
        Me.ImporteVenta.VisibleIndex = 3
        Me.ImporteVenta.Width = 110
        '
        'ImporteAlquiler
        '
        Me.ImporteAlquiler.Caption = "Importe Alquiler"
        Me.ImporteAlquiler.FieldName = "ImporteAlquiler"
        Me.ImporteAlquiler.Name = "ImporteAlquiler"
        Me.ImporteAlquiler.Visible = True
        Me.ImporteAlquiler.VisibleIndex = 4
        Me.ImporteAlquiler.Width = 110
        '
        'ReferenciaInmueble
        '
        Me.ReferenciaInmueble.Caption = "Referencia Inmueble"
        Me.ReferenciaInmueble.FieldName = "ReferenciaInmueble"
        Me.ReferenciaInmueble.Name = "ReferenciaInmueble"
        Me.ReferenciaInmueble.Visible = True
        Me.ReferenciaInmueble.VisibleIndex = 5
        Me.ReferenciaInmueble.Width = 150
        '
        'NumInmueble
        '
        Me.NumInmueble.Caption = "Num"
        Me.NumInmueble.FieldName = "NumInmueble"
        Me.NumInmueble.Name = "NumInmueble"
        Me.NumInmueble.Width = 50
        '
        'GridControl_Lista_InmueblesPropietarios
        '
        Me.GridControl_Lista_InmueblesPropietarios.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridControl_Lista_InmueblesPropietarios.Location = New System.Drawing.Point(125, 466)
        Me.GridControl_Lista_InmueblesPropietarios.MainView = Me.GridView2
        Me.GridControl_Lista_InmueblesPropietarios.Name = "GridControl_Lista_InmueblesPropietarios"
        Me.GridControl_Lista_InmueblesPropietarios.Size = New System.Drawing.Size(779, 191)
        Me.GridControl_Lista_InmueblesPropietarios.TabIndex = 215
        Me.GridControl_Lista_InmueblesPropietarios.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView2})
        Me.GridControl_Lista_InmueblesPropietarios.Visible = False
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
        Me.Button_Editar_Seleccionado.Location = New System.Drawing.Point(11, 636)
        Me.Button_Editar_Seleccionado.Name = "Button_Editar_Seleccionado"
        Me.Button_Editar_Seleccionado.Size = New System.Drawing.Size(108, 21)
        Me.Button_Editar_Seleccionado.TabIndex = 216
        Me.Button_Editar_Seleccionado.Text = "Editar Inmueble"
        Me.Button_Editar_Seleccionado.Visible = False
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
        Me.SimpleButton1.Location = New System.Drawing.Point(796, 439)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(108, 21)
        Me.SimpleButton1.TabIndex = 217
        Me.SimpleButton1.Text = "Editar Propietario"
        '
        'PictureBox_Flecha
        '
        Me.PictureBox_Flecha.Image = My.Resources.Resources.FlechaTorcida
        Me.PictureBox_Flecha.Location = New System.Drawing.Point(11, 433)
        Me.PictureBox_Flecha.Name = "PictureBox_Flecha"
        Me.PictureBox_Flecha.Size = New System.Drawing.Size(114, 82)
        Me.PictureBox_Flecha.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox_Flecha.TabIndex = 218
        Me.PictureBox_Flecha.TabStop = False
        Me.PictureBox_Flecha.Visible = False
        '
        'Button_NuevoInmueblePropietario
        '
        Me.Button_NuevoInmueblePropietario.Appearance.BackColor = System.Drawing.Color.Black
        Me.Button_NuevoInmueblePropietario.Appearance.BackColor2 = System.Drawing.Color.Gainsboro
        Me.Button_NuevoInmueblePropietario.Appearance.ForeColor = System.Drawing.Color.White
        Me.Button_NuevoInmueblePropietario.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.Button_NuevoInmueblePropietario.Appearance.Options.UseBackColor = True
        Me.Button_NuevoInmueblePropietario.Appearance.Options.UseForeColor = True
        Me.Button_NuevoInmueblePropietario.Appearance.Options.UseTextOptions = True
        Me.Button_NuevoInmueblePropietario.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.Button_NuevoInmueblePropietario.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.Button_NuevoInmueblePropietario.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.Button_NuevoInmueblePropietario.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_NuevoInmueblePropietario.Location = New System.Drawing.Point(11, 582)
        Me.Button_NuevoInmueblePropietario.Name = "Button_NuevoInmueblePropietario"
        Me.Button_NuevoInmueblePropietario.Size = New System.Drawing.Size(108, 48)
        Me.Button_NuevoInmueblePropietario.TabIndex = 219
        Me.Button_NuevoInmueblePropietario.Text = "Agregar Nuevo Inmueble a este Propietario"
        Me.Button_NuevoInmueblePropietario.Visible = False
        '
        'SimpleButton_BorraPropietario
        '
        Me.SimpleButton_BorraPropietario.Appearance.BackColor = System.Drawing.Color.Black
        Me.SimpleButton_BorraPropietario.Appearance.BackColor2 = System.Drawing.Color.Gainsboro
        Me.SimpleButton_BorraPropietario.Appearance.ForeColor = System.Drawing.Color.White
        Me.SimpleButton_BorraPropietario.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.SimpleButton_BorraPropietario.Appearance.Options.UseBackColor = True
        Me.SimpleButton_BorraPropietario.Appearance.Options.UseForeColor = True
        Me.SimpleButton_BorraPropietario.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.SimpleButton_BorraPropietario.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SimpleButton_BorraPropietario.Location = New System.Drawing.Point(554, 439)
        Me.SimpleButton_BorraPropietario.Name = "SimpleButton_BorraPropietario"
        Me.SimpleButton_BorraPropietario.Size = New System.Drawing.Size(115, 21)
        Me.SimpleButton_BorraPropietario.TabIndex = 220
        Me.SimpleButton_BorraPropietario.Text = "Borrar Propietario"
        '
        'Button_Agergar_a_Inmueble
        '
        Me.Button_Agergar_a_Inmueble.Appearance.BackColor = System.Drawing.Color.Black
        Me.Button_Agergar_a_Inmueble.Appearance.BackColor2 = System.Drawing.Color.Gainsboro
        Me.Button_Agergar_a_Inmueble.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Button_Agergar_a_Inmueble.Appearance.ForeColor = System.Drawing.Color.White
        Me.Button_Agergar_a_Inmueble.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.Button_Agergar_a_Inmueble.Appearance.Options.UseBackColor = True
        Me.Button_Agergar_a_Inmueble.Appearance.Options.UseFont = True
        Me.Button_Agergar_a_Inmueble.Appearance.Options.UseForeColor = True
        Me.Button_Agergar_a_Inmueble.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.Button_Agergar_a_Inmueble.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_Agergar_a_Inmueble.Location = New System.Drawing.Point(131, 439)
        Me.Button_Agergar_a_Inmueble.Name = "Button_Agergar_a_Inmueble"
        Me.Button_Agergar_a_Inmueble.Size = New System.Drawing.Size(417, 21)
        Me.Button_Agergar_a_Inmueble.TabIndex = 221
        Me.Button_Agergar_a_Inmueble.Text = "AGREGAR EL PROPIETARIO SELECCIONADO AL INMUEBLE"
        Me.Button_Agergar_a_Inmueble.Visible = False
        '
        'Gestión_Propietarios
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(916, 669)
        Me.Controls.Add(Me.Button_Agergar_a_Inmueble)
        Me.Controls.Add(Me.SimpleButton_BorraPropietario)
        Me.Controls.Add(Me.Button_NuevoInmueblePropietario)
        Me.Controls.Add(Me.PictureBox_Flecha)
        Me.Controls.Add(Me.SimpleButton1)
        Me.Controls.Add(Me.Button_Editar_Seleccionado)
        Me.Controls.Add(Me.GridControl_Lista_InmueblesPropietarios)
        Me.Controls.Add(Me.GridControl_Lista_Propietarios)
        Me.Controls.Add(Me.ProgressBarControl1)
        Me.Controls.Add(Me.TextBox_Filtro)
        Me.Controls.Add(Me.ComboBox_Tipo_Filtro)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Button_Aplicar_Filtro)
        Me.Controls.Add(Me.Button_BuscarTodos)
        Me.Controls.Add(Me.Button_NuevoCliente)
        Me.Controls.Add(Me.Button_CerrarBusqueda)
        Me.Controls.Add(Me.Picture_logoLamb)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Picture_LogoCliente)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Gestión_Propietarios"
        Me.Text = "Propietarios"
        CType(Me.GridControl_Lista_Propietarios, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemButtonEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Picture_LogoCliente, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Picture_logoLamb, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProgressBarControl1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl_Lista_InmueblesPropietarios, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_Flecha, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Picture_LogoCliente As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Picture_logoLamb As System.Windows.Forms.PictureBox
    Friend WithEvents Button_BuscarTodos As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Button_NuevoCliente As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Button_CerrarBusqueda As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents TextBox_Filtro As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox_Tipo_Filtro As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Button_Aplicar_Filtro As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents ProgressBarControl1 As DevExpress.XtraEditors.ProgressBarControl
    Friend WithEvents GridControl_Lista_Propietarios As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents Nombre_Apellidos As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents NIF_CIF As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents Telefono As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents EMail As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents Num As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemButtonEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents ReferenciaInmueble As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents TipoInmueble As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents SituacionInmueble As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents NumInmueble As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridControl_Lista_InmueblesPropietarios As DevExpress.XtraGrid.GridControl
    Friend WithEvents FechaAlta As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ImporteVenta As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ImporteAlquiler As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents Button_Editar_Seleccionado As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PictureBox_Flecha As System.Windows.Forms.PictureBox
    Friend WithEvents Button_NuevoInmueblePropietario As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton_BorraPropietario As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Button_Agergar_a_Inmueble As DevExpress.XtraEditors.SimpleButton
End Class
