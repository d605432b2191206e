<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Ficha_Propietario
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Ficha_Propietario))
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.Picture_logoLamb = New System.Windows.Forms.PictureBox
        Me.Picture_LogoCliente = New System.Windows.Forms.PictureBox
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage
        Me.Picture_AVISO = New System.Windows.Forms.PictureBox
        Me.SimpleButton3 = New DevExpress.XtraEditors.SimpleButton
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton
        Me.Label_NumPropietario = New System.Windows.Forms.Label
        Me.TextBox_Propietario_CC_Cuenta = New System.Windows.Forms.TextBox
        Me.TextBox_Propietario_CC_DC = New System.Windows.Forms.TextBox
        Me.TextBox_Propietario_CC_Sucursal = New System.Windows.Forms.TextBox
        Me.TextBox_Propietario_CC_Entidad = New System.Windows.Forms.TextBox
        Me.TextBox_Propietario_CC_IVAN = New System.Windows.Forms.TextBox
        Me.Label62 = New System.Windows.Forms.Label
        Me.Label61 = New System.Windows.Forms.Label
        Me.TextBox_Propietario_CIF = New System.Windows.Forms.TextBox
        Me.Button_GuardarPropietario = New DevExpress.XtraEditors.SimpleButton
        Me.TextBox_Propietario_Email = New System.Windows.Forms.TextBox
        Me.TextBox_Propietario_Movil = New System.Windows.Forms.TextBox
        Me.TextBox_Propietario_Telefono = New System.Windows.Forms.TextBox
        Me.TextBox_Propietario_CodigoPostal = New System.Windows.Forms.TextBox
        Me.TextBox_Propietario_Provincia = New System.Windows.Forms.TextBox
        Me.TextBox_Propietario_Poblacion = New System.Windows.Forms.TextBox
        Me.TextBox_Propietario_Domiciio = New System.Windows.Forms.TextBox
        Me.TextBox_Propietario_Propietario = New System.Windows.Forms.TextBox
        Me.Label60 = New System.Windows.Forms.Label
        Me.Label59 = New System.Windows.Forms.Label
        Me.Label58 = New System.Windows.Forms.Label
        Me.Label57 = New System.Windows.Forms.Label
        Me.Label56 = New System.Windows.Forms.Label
        Me.Label55 = New System.Windows.Forms.Label
        Me.Label54 = New System.Windows.Forms.Label
        Me.Label53 = New System.Windows.Forms.Label
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage
        Me.TextBox_Rename_Docu = New System.Windows.Forms.TextBox
        Me.Button_EliminarDocumento = New DevExpress.XtraEditors.SimpleButton
        Me.Label_Informacion = New DevExpress.XtraEditors.LabelControl
        Me.ProgressBarControl1 = New DevExpress.XtraEditors.ProgressBarControl
        Me.Button__EscanearDocumento = New DevExpress.XtraEditors.SimpleButton
        Me.Button_ModificarNombreDocumento = New DevExpress.XtraEditors.SimpleButton
        Me.Button_AñadirNuevosDocumentos = New DevExpress.XtraEditors.SimpleButton
        Me.Button_DescargarTodosDocumentos = New DevExpress.XtraEditors.SimpleButton
        Me.Button_AbrirDocumento = New DevExpress.XtraEditors.SimpleButton
        Me.ListView1 = New System.Windows.Forms.ListView
        Me.ColumnHeader3 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader4 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader5 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.XtraTabPage3 = New DevExpress.XtraTab.XtraTabPage
        Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton
        Me.GridControl_Lista_InmueblesPropietarios = New DevExpress.XtraGrid.GridControl
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.FechaAlta = New DevExpress.XtraGrid.Columns.GridColumn
        Me.SituacionInmueble = New DevExpress.XtraGrid.Columns.GridColumn
        Me.TipoInmueble = New DevExpress.XtraGrid.Columns.GridColumn
        Me.ImporteVenta = New DevExpress.XtraGrid.Columns.GridColumn
        Me.ImporteAlquiler = New DevExpress.XtraGrid.Columns.GridColumn
        Me.ReferenciaInmueble = New DevExpress.XtraGrid.Columns.GridColumn
        Me.NumInmueble = New DevExpress.XtraGrid.Columns.GridColumn
        Me.OpenFileDialog2 = New System.Windows.Forms.OpenFileDialog
        Me.Timer5 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer_OpenFile2 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer_EsperandoDocumentoScaneado = New System.Windows.Forms.Timer(Me.components)
        Me.Panel_AVISO = New System.Windows.Forms.GroupBox
        Me.ComboBox_Visita_Hora = New DevExpress.XtraEditors.ComboBoxEdit
        Me.SimpleButton15 = New DevExpress.XtraEditors.SimpleButton
        Me.TextBox_Visita_Texto = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Date_Visita_Fecha = New DevExpress.XtraEditors.DateEdit
        Me.Label2 = New System.Windows.Forms.Label
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picture_logoLamb, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picture_LogoCliente, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.XtraTabPage1.SuspendLayout()
        CType(Me.Picture_AVISO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage2.SuspendLayout()
        CType(Me.ProgressBarControl1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage3.SuspendLayout()
        CType(Me.GridControl_Lista_InmueblesPropietarios, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_AVISO.SuspendLayout()
        CType(Me.ComboBox_Visita_Hora.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Date_Visita_Fecha.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Date_Visita_Fecha.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.Propietario_Normal
        Me.PictureBox1.Location = New System.Drawing.Point(263, -2)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(101, 82)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 154
        Me.PictureBox1.TabStop = False
        '
        'Picture_logoLamb
        '
        Me.Picture_logoLamb.Image = CType(resources.GetObject("Picture_logoLamb.Image"), System.Drawing.Image)
        Me.Picture_logoLamb.Location = New System.Drawing.Point(494, 8)
        Me.Picture_logoLamb.Name = "Picture_logoLamb"
        Me.Picture_logoLamb.Size = New System.Drawing.Size(120, 56)
        Me.Picture_logoLamb.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Picture_logoLamb.TabIndex = 136
        Me.Picture_logoLamb.TabStop = False
        '
        'Picture_LogoCliente
        '
        Me.Picture_LogoCliente.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Picture_LogoCliente.Image = CType(resources.GetObject("Picture_LogoCliente.Image"), System.Drawing.Image)
        Me.Picture_LogoCliente.Location = New System.Drawing.Point(12, 8)
        Me.Picture_LogoCliente.Name = "Picture_LogoCliente"
        Me.Picture_LogoCliente.Size = New System.Drawing.Size(120, 61)
        Me.Picture_LogoCliente.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Picture_LogoCliente.TabIndex = 135
        Me.Picture_LogoCliente.TabStop = False
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XtraTabControl1.Appearance.Options.UseFont = True
        Me.XtraTabControl1.AppearancePage.Header.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XtraTabControl1.AppearancePage.Header.Options.UseFont = True
        Me.XtraTabControl1.AppearancePage.HeaderActive.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XtraTabControl1.AppearancePage.HeaderActive.Options.UseFont = True
        Me.XtraTabControl1.Font = New System.Drawing.Font("Microsoft Yi Baiti", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XtraTabControl1.Location = New System.Drawing.Point(12, 86)
        Me.XtraTabControl1.LookAndFeel.SkinName = "Office 2010 Black"
        Me.XtraTabControl1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage1
        Me.XtraTabControl1.Size = New System.Drawing.Size(614, 329)
        Me.XtraTabControl1.TabIndex = 249
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1, Me.XtraTabPage2, Me.XtraTabPage3})
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Appearance.PageClient.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.XtraTabPage1.Appearance.PageClient.Options.UseBackColor = True
        Me.XtraTabPage1.Controls.Add(Me.Picture_AVISO)
        Me.XtraTabPage1.Controls.Add(Me.SimpleButton3)
        Me.XtraTabPage1.Controls.Add(Me.PictureBox3)
        Me.XtraTabPage1.Controls.Add(Me.SimpleButton1)
        Me.XtraTabPage1.Controls.Add(Me.Label_NumPropietario)
        Me.XtraTabPage1.Controls.Add(Me.TextBox_Propietario_CC_Cuenta)
        Me.XtraTabPage1.Controls.Add(Me.TextBox_Propietario_CC_DC)
        Me.XtraTabPage1.Controls.Add(Me.TextBox_Propietario_CC_Sucursal)
        Me.XtraTabPage1.Controls.Add(Me.TextBox_Propietario_CC_Entidad)
        Me.XtraTabPage1.Controls.Add(Me.TextBox_Propietario_CC_IVAN)
        Me.XtraTabPage1.Controls.Add(Me.Label62)
        Me.XtraTabPage1.Controls.Add(Me.Label61)
        Me.XtraTabPage1.Controls.Add(Me.TextBox_Propietario_CIF)
        Me.XtraTabPage1.Controls.Add(Me.Button_GuardarPropietario)
        Me.XtraTabPage1.Controls.Add(Me.TextBox_Propietario_Email)
        Me.XtraTabPage1.Controls.Add(Me.TextBox_Propietario_Movil)
        Me.XtraTabPage1.Controls.Add(Me.TextBox_Propietario_Telefono)
        Me.XtraTabPage1.Controls.Add(Me.TextBox_Propietario_CodigoPostal)
        Me.XtraTabPage1.Controls.Add(Me.TextBox_Propietario_Provincia)
        Me.XtraTabPage1.Controls.Add(Me.TextBox_Propietario_Poblacion)
        Me.XtraTabPage1.Controls.Add(Me.TextBox_Propietario_Domiciio)
        Me.XtraTabPage1.Controls.Add(Me.TextBox_Propietario_Propietario)
        Me.XtraTabPage1.Controls.Add(Me.Label60)
        Me.XtraTabPage1.Controls.Add(Me.Label59)
        Me.XtraTabPage1.Controls.Add(Me.Label58)
        Me.XtraTabPage1.Controls.Add(Me.Label57)
        Me.XtraTabPage1.Controls.Add(Me.Label56)
        Me.XtraTabPage1.Controls.Add(Me.Label55)
        Me.XtraTabPage1.Controls.Add(Me.Label54)
        Me.XtraTabPage1.Controls.Add(Me.Label53)
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(608, 301)
        Me.XtraTabPage1.Text = "Datos del Propietario"
        '
        'Picture_AVISO
        '
        Me.Picture_AVISO.Image = My.Resources.Resources.Avisos2
        Me.Picture_AVISO.Location = New System.Drawing.Point(540, 93)
        Me.Picture_AVISO.Name = "Picture_AVISO"
        Me.Picture_AVISO.Size = New System.Drawing.Size(50, 50)
        Me.Picture_AVISO.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Picture_AVISO.TabIndex = 253
        Me.Picture_AVISO.TabStop = False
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
        Me.SimpleButton3.Location = New System.Drawing.Point(318, 254)
        Me.SimpleButton3.Name = "SimpleButton3"
        Me.SimpleButton3.Size = New System.Drawing.Size(135, 18)
        Me.SimpleButton3.TabIndex = 252
        Me.SimpleButton3.Text = "Borrar Propietario"
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = My.Resources.Resources.NotasBlanco
        Me.PictureBox3.Location = New System.Drawing.Point(540, 20)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(45, 67)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox3.TabIndex = 251
        Me.PictureBox3.TabStop = False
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
        Me.SimpleButton1.Location = New System.Drawing.Point(15, 254)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(135, 18)
        Me.SimpleButton1.TabIndex = 250
        Me.SimpleButton1.Text = "Salir sin Guardar"
        '
        'Label_NumPropietario
        '
        Me.Label_NumPropietario.AutoSize = True
        Me.Label_NumPropietario.Location = New System.Drawing.Point(243, 44)
        Me.Label_NumPropietario.Name = "Label_NumPropietario"
        Me.Label_NumPropietario.Size = New System.Drawing.Size(112, 11)
        Me.Label_NumPropietario.TabIndex = 248
        Me.Label_NumPropietario.Text = "Label_NumPropietario"
        Me.Label_NumPropietario.Visible = False
        '
        'TextBox_Propietario_CC_Cuenta
        '
        Me.TextBox_Propietario_CC_Cuenta.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Propietario_CC_Cuenta.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox_Propietario_CC_Cuenta.Location = New System.Drawing.Point(378, 210)
        Me.TextBox_Propietario_CC_Cuenta.MaxLength = 10
        Me.TextBox_Propietario_CC_Cuenta.Name = "TextBox_Propietario_CC_Cuenta"
        Me.TextBox_Propietario_CC_Cuenta.Size = New System.Drawing.Size(91, 20)
        Me.TextBox_Propietario_CC_Cuenta.TabIndex = 244
        Me.TextBox_Propietario_CC_Cuenta.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox_Propietario_CC_DC
        '
        Me.TextBox_Propietario_CC_DC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Propietario_CC_DC.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox_Propietario_CC_DC.Location = New System.Drawing.Point(318, 210)
        Me.TextBox_Propietario_CC_DC.MaxLength = 2
        Me.TextBox_Propietario_CC_DC.Name = "TextBox_Propietario_CC_DC"
        Me.TextBox_Propietario_CC_DC.Size = New System.Drawing.Size(30, 20)
        Me.TextBox_Propietario_CC_DC.TabIndex = 243
        Me.TextBox_Propietario_CC_DC.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox_Propietario_CC_Sucursal
        '
        Me.TextBox_Propietario_CC_Sucursal.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Propietario_CC_Sucursal.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox_Propietario_CC_Sucursal.Location = New System.Drawing.Point(249, 210)
        Me.TextBox_Propietario_CC_Sucursal.MaxLength = 4
        Me.TextBox_Propietario_CC_Sucursal.Name = "TextBox_Propietario_CC_Sucursal"
        Me.TextBox_Propietario_CC_Sucursal.Size = New System.Drawing.Size(43, 20)
        Me.TextBox_Propietario_CC_Sucursal.TabIndex = 242
        Me.TextBox_Propietario_CC_Sucursal.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox_Propietario_CC_Entidad
        '
        Me.TextBox_Propietario_CC_Entidad.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Propietario_CC_Entidad.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox_Propietario_CC_Entidad.Location = New System.Drawing.Point(186, 210)
        Me.TextBox_Propietario_CC_Entidad.MaxLength = 4
        Me.TextBox_Propietario_CC_Entidad.Name = "TextBox_Propietario_CC_Entidad"
        Me.TextBox_Propietario_CC_Entidad.Size = New System.Drawing.Size(43, 20)
        Me.TextBox_Propietario_CC_Entidad.TabIndex = 241
        Me.TextBox_Propietario_CC_Entidad.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox_Propietario_CC_IVAN
        '
        Me.TextBox_Propietario_CC_IVAN.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Propietario_CC_IVAN.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox_Propietario_CC_IVAN.Location = New System.Drawing.Point(122, 210)
        Me.TextBox_Propietario_CC_IVAN.MaxLength = 4
        Me.TextBox_Propietario_CC_IVAN.Name = "TextBox_Propietario_CC_IVAN"
        Me.TextBox_Propietario_CC_IVAN.Size = New System.Drawing.Size(43, 20)
        Me.TextBox_Propietario_CC_IVAN.TabIndex = 240
        Me.TextBox_Propietario_CC_IVAN.Text = "ES"
        Me.TextBox_Propietario_CC_IVAN.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label62.ForeColor = System.Drawing.Color.Black
        Me.Label62.Location = New System.Drawing.Point(14, 213)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(358, 13)
        Me.Label62.TabIndex = 247
        Me.Label62.Text = "Cuenta Corriente               -               -               -               -"
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label61.ForeColor = System.Drawing.Color.Black
        Me.Label61.Location = New System.Drawing.Point(14, 68)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(58, 13)
        Me.Label61.TabIndex = 246
        Me.Label61.Text = "Domicilio"
        '
        'TextBox_Propietario_CIF
        '
        Me.TextBox_Propietario_CIF.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Propietario_CIF.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox_Propietario_CIF.Location = New System.Drawing.Point(88, 41)
        Me.TextBox_Propietario_CIF.MaxLength = 12
        Me.TextBox_Propietario_CIF.Name = "TextBox_Propietario_CIF"
        Me.TextBox_Propietario_CIF.Size = New System.Drawing.Size(105, 20)
        Me.TextBox_Propietario_CIF.TabIndex = 232
        '
        'Button_GuardarPropietario
        '
        Me.Button_GuardarPropietario.Appearance.BackColor = System.Drawing.Color.Black
        Me.Button_GuardarPropietario.Appearance.BackColor2 = System.Drawing.Color.Gainsboro
        Me.Button_GuardarPropietario.Appearance.ForeColor = System.Drawing.Color.White
        Me.Button_GuardarPropietario.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.Button_GuardarPropietario.Appearance.Options.UseBackColor = True
        Me.Button_GuardarPropietario.Appearance.Options.UseForeColor = True
        Me.Button_GuardarPropietario.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.Button_GuardarPropietario.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_GuardarPropietario.Location = New System.Drawing.Point(165, 254)
        Me.Button_GuardarPropietario.Name = "Button_GuardarPropietario"
        Me.Button_GuardarPropietario.Size = New System.Drawing.Size(135, 18)
        Me.Button_GuardarPropietario.TabIndex = 245
        Me.Button_GuardarPropietario.Text = "Guardar Propietario"
        '
        'TextBox_Propietario_Email
        '
        Me.TextBox_Propietario_Email.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Propietario_Email.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox_Propietario_Email.Location = New System.Drawing.Point(88, 185)
        Me.TextBox_Propietario_Email.MaxLength = 50
        Me.TextBox_Propietario_Email.Name = "TextBox_Propietario_Email"
        Me.TextBox_Propietario_Email.Size = New System.Drawing.Size(436, 20)
        Me.TextBox_Propietario_Email.TabIndex = 239
        '
        'TextBox_Propietario_Movil
        '
        Me.TextBox_Propietario_Movil.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Propietario_Movil.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox_Propietario_Movil.Location = New System.Drawing.Point(88, 161)
        Me.TextBox_Propietario_Movil.MaxLength = 15
        Me.TextBox_Propietario_Movil.Name = "TextBox_Propietario_Movil"
        Me.TextBox_Propietario_Movil.Size = New System.Drawing.Size(297, 20)
        Me.TextBox_Propietario_Movil.TabIndex = 238
        '
        'TextBox_Propietario_Telefono
        '
        Me.TextBox_Propietario_Telefono.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Propietario_Telefono.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox_Propietario_Telefono.Location = New System.Drawing.Point(88, 137)
        Me.TextBox_Propietario_Telefono.MaxLength = 15
        Me.TextBox_Propietario_Telefono.Name = "TextBox_Propietario_Telefono"
        Me.TextBox_Propietario_Telefono.Size = New System.Drawing.Size(297, 20)
        Me.TextBox_Propietario_Telefono.TabIndex = 237
        '
        'TextBox_Propietario_CodigoPostal
        '
        Me.TextBox_Propietario_CodigoPostal.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Propietario_CodigoPostal.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox_Propietario_CodigoPostal.Location = New System.Drawing.Point(466, 113)
        Me.TextBox_Propietario_CodigoPostal.MaxLength = 5
        Me.TextBox_Propietario_CodigoPostal.Name = "TextBox_Propietario_CodigoPostal"
        Me.TextBox_Propietario_CodigoPostal.Size = New System.Drawing.Size(58, 20)
        Me.TextBox_Propietario_CodigoPostal.TabIndex = 236
        Me.TextBox_Propietario_CodigoPostal.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox_Propietario_Provincia
        '
        Me.TextBox_Propietario_Provincia.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Propietario_Provincia.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox_Propietario_Provincia.Location = New System.Drawing.Point(88, 113)
        Me.TextBox_Propietario_Provincia.MaxLength = 40
        Me.TextBox_Propietario_Provincia.Name = "TextBox_Propietario_Provincia"
        Me.TextBox_Propietario_Provincia.Size = New System.Drawing.Size(260, 20)
        Me.TextBox_Propietario_Provincia.TabIndex = 235
        '
        'TextBox_Propietario_Poblacion
        '
        Me.TextBox_Propietario_Poblacion.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Propietario_Poblacion.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox_Propietario_Poblacion.Location = New System.Drawing.Point(88, 89)
        Me.TextBox_Propietario_Poblacion.MaxLength = 40
        Me.TextBox_Propietario_Poblacion.Name = "TextBox_Propietario_Poblacion"
        Me.TextBox_Propietario_Poblacion.Size = New System.Drawing.Size(436, 20)
        Me.TextBox_Propietario_Poblacion.TabIndex = 234
        '
        'TextBox_Propietario_Domiciio
        '
        Me.TextBox_Propietario_Domiciio.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Propietario_Domiciio.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox_Propietario_Domiciio.Location = New System.Drawing.Point(88, 65)
        Me.TextBox_Propietario_Domiciio.MaxLength = 50
        Me.TextBox_Propietario_Domiciio.Name = "TextBox_Propietario_Domiciio"
        Me.TextBox_Propietario_Domiciio.Size = New System.Drawing.Size(436, 20)
        Me.TextBox_Propietario_Domiciio.TabIndex = 233
        '
        'TextBox_Propietario_Propietario
        '
        Me.TextBox_Propietario_Propietario.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Propietario_Propietario.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox_Propietario_Propietario.Location = New System.Drawing.Point(88, 17)
        Me.TextBox_Propietario_Propietario.MaxLength = 50
        Me.TextBox_Propietario_Propietario.Name = "TextBox_Propietario_Propietario"
        Me.TextBox_Propietario_Propietario.Size = New System.Drawing.Size(436, 20)
        Me.TextBox_Propietario_Propietario.TabIndex = 231
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label60.ForeColor = System.Drawing.Color.Black
        Me.Label60.Location = New System.Drawing.Point(14, 188)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(38, 13)
        Me.Label60.TabIndex = 230
        Me.Label60.Text = "EMail"
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label59.ForeColor = System.Drawing.Color.Black
        Me.Label59.Location = New System.Drawing.Point(14, 164)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(37, 13)
        Me.Label59.TabIndex = 229
        Me.Label59.Text = "Movil"
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.ForeColor = System.Drawing.Color.Black
        Me.Label58.Location = New System.Drawing.Point(14, 140)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(57, 13)
        Me.Label58.TabIndex = 228
        Me.Label58.Text = "Teléfono"
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label57.ForeColor = System.Drawing.Color.Black
        Me.Label57.Location = New System.Drawing.Point(375, 116)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(85, 13)
        Me.Label57.TabIndex = 227
        Me.Label57.Text = "Código Postal"
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.ForeColor = System.Drawing.Color.Black
        Me.Label56.Location = New System.Drawing.Point(14, 116)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(60, 13)
        Me.Label56.TabIndex = 226
        Me.Label56.Text = "Provincia"
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.ForeColor = System.Drawing.Color.Black
        Me.Label55.Location = New System.Drawing.Point(14, 92)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(63, 13)
        Me.Label55.TabIndex = 225
        Me.Label55.Text = "Población"
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.ForeColor = System.Drawing.Color.Black
        Me.Label54.Location = New System.Drawing.Point(14, 44)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(42, 13)
        Me.Label54.TabIndex = 224
        Me.Label54.Text = "C.I.F. "
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.ForeColor = System.Drawing.Color.Black
        Me.Label53.Location = New System.Drawing.Point(14, 20)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(68, 13)
        Me.Label53.TabIndex = 223
        Me.Label53.Text = "Propietario"
        '
        'XtraTabPage2
        '
        Me.XtraTabPage2.Controls.Add(Me.TextBox_Rename_Docu)
        Me.XtraTabPage2.Controls.Add(Me.Button_EliminarDocumento)
        Me.XtraTabPage2.Controls.Add(Me.Label_Informacion)
        Me.XtraTabPage2.Controls.Add(Me.ProgressBarControl1)
        Me.XtraTabPage2.Controls.Add(Me.Button__EscanearDocumento)
        Me.XtraTabPage2.Controls.Add(Me.Button_ModificarNombreDocumento)
        Me.XtraTabPage2.Controls.Add(Me.Button_AñadirNuevosDocumentos)
        Me.XtraTabPage2.Controls.Add(Me.Button_DescargarTodosDocumentos)
        Me.XtraTabPage2.Controls.Add(Me.Button_AbrirDocumento)
        Me.XtraTabPage2.Controls.Add(Me.ListView1)
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Size = New System.Drawing.Size(608, 301)
        Me.XtraTabPage2.Text = "Documentos del Propietario"
        '
        'TextBox_Rename_Docu
        '
        Me.TextBox_Rename_Docu.BackColor = System.Drawing.SystemColors.Info
        Me.TextBox_Rename_Docu.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold)
        Me.TextBox_Rename_Docu.Location = New System.Drawing.Point(6, 202)
        Me.TextBox_Rename_Docu.Name = "TextBox_Rename_Docu"
        Me.TextBox_Rename_Docu.Size = New System.Drawing.Size(595, 20)
        Me.TextBox_Rename_Docu.TabIndex = 289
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
        Me.Button_EliminarDocumento.Location = New System.Drawing.Point(6, 275)
        Me.Button_EliminarDocumento.Name = "Button_EliminarDocumento"
        Me.Button_EliminarDocumento.Size = New System.Drawing.Size(180, 18)
        Me.Button_EliminarDocumento.TabIndex = 288
        Me.Button_EliminarDocumento.Text = "Eliminar Documento"
        '
        'Label_Informacion
        '
        Me.Label_Informacion.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.Label_Informacion.Appearance.BackColor2 = System.Drawing.Color.Transparent
        Me.Label_Informacion.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label_Informacion.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.Label_Informacion.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.Label_Informacion.Location = New System.Drawing.Point(6, 202)
        Me.Label_Informacion.Name = "Label_Informacion"
        Me.Label_Informacion.Size = New System.Drawing.Size(595, 22)
        Me.Label_Informacion.TabIndex = 287
        '
        'ProgressBarControl1
        '
        Me.ProgressBarControl1.Location = New System.Drawing.Point(6, 227)
        Me.ProgressBarControl1.Name = "ProgressBarControl1"
        Me.ProgressBarControl1.Properties.ShowTitle = True
        Me.ProgressBarControl1.Size = New System.Drawing.Size(595, 18)
        Me.ProgressBarControl1.TabIndex = 286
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
        Me.Button__EscanearDocumento.Location = New System.Drawing.Point(215, 275)
        Me.Button__EscanearDocumento.Name = "Button__EscanearDocumento"
        Me.Button__EscanearDocumento.Size = New System.Drawing.Size(180, 18)
        Me.Button__EscanearDocumento.TabIndex = 285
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
        Me.Button_ModificarNombreDocumento.Location = New System.Drawing.Point(421, 275)
        Me.Button_ModificarNombreDocumento.Name = "Button_ModificarNombreDocumento"
        Me.Button_ModificarNombreDocumento.Size = New System.Drawing.Size(180, 18)
        Me.Button_ModificarNombreDocumento.TabIndex = 284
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
        Me.Button_AñadirNuevosDocumentos.Location = New System.Drawing.Point(6, 251)
        Me.Button_AñadirNuevosDocumentos.Name = "Button_AñadirNuevosDocumentos"
        Me.Button_AñadirNuevosDocumentos.Size = New System.Drawing.Size(180, 18)
        Me.Button_AñadirNuevosDocumentos.TabIndex = 283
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
        Me.Button_DescargarTodosDocumentos.Location = New System.Drawing.Point(421, 251)
        Me.Button_DescargarTodosDocumentos.Name = "Button_DescargarTodosDocumentos"
        Me.Button_DescargarTodosDocumentos.Size = New System.Drawing.Size(180, 18)
        Me.Button_DescargarTodosDocumentos.TabIndex = 282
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
        Me.Button_AbrirDocumento.Location = New System.Drawing.Point(215, 251)
        Me.Button_AbrirDocumento.Name = "Button_AbrirDocumento"
        Me.Button_AbrirDocumento.Size = New System.Drawing.Size(180, 18)
        Me.Button_AbrirDocumento.TabIndex = 281
        Me.Button_AbrirDocumento.Text = "Abrir Documento"
        '
        'ListView1
        '
        Me.ListView1.AllowDrop = True
        Me.ListView1.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader3, Me.ColumnHeader4, Me.ColumnHeader5})
        Me.ListView1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListView1.FullRowSelect = True
        Me.ListView1.LargeImageList = Me.ImageList1
        Me.ListView1.Location = New System.Drawing.Point(6, 6)
        Me.ListView1.MultiSelect = False
        Me.ListView1.Name = "ListView1"
        Me.ListView1.Size = New System.Drawing.Size(595, 190)
        Me.ListView1.SmallImageList = Me.ImageList1
        Me.ListView1.TabIndex = 250
        Me.ListView1.UseCompatibleStateImageBehavior = False
        Me.ListView1.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = ""
        Me.ColumnHeader3.Width = 1
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "Documentos de la Visita"
        Me.ColumnHeader4.Width = 450
        '
        'ColumnHeader5
        '
        Me.ColumnHeader5.Text = ""
        Me.ColumnHeader5.Width = 100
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
        'XtraTabPage3
        '
        Me.XtraTabPage3.Controls.Add(Me.SimpleButton2)
        Me.XtraTabPage3.Controls.Add(Me.GridControl_Lista_InmueblesPropietarios)
        Me.XtraTabPage3.Name = "XtraTabPage3"
        Me.XtraTabPage3.Size = New System.Drawing.Size(608, 301)
        Me.XtraTabPage3.Text = "Inmuebles del Propietario"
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
        Me.SimpleButton2.Location = New System.Drawing.Point(14, 267)
        Me.SimpleButton2.Name = "SimpleButton2"
        Me.SimpleButton2.Size = New System.Drawing.Size(135, 18)
        Me.SimpleButton2.TabIndex = 246
        Me.SimpleButton2.Text = "Editar Inmueble"
        '
        'GridControl_Lista_InmueblesPropietarios
        '
        Me.GridControl_Lista_InmueblesPropietarios.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridControl_Lista_InmueblesPropietarios.Location = New System.Drawing.Point(14, 16)
        Me.GridControl_Lista_InmueblesPropietarios.MainView = Me.GridView2
        Me.GridControl_Lista_InmueblesPropietarios.Name = "GridControl_Lista_InmueblesPropietarios"
        Me.GridControl_Lista_InmueblesPropietarios.Size = New System.Drawing.Size(576, 245)
        Me.GridControl_Lista_InmueblesPropietarios.TabIndex = 216
        Me.GridControl_Lista_InmueblesPropietarios.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView2})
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
        Me.ImporteVenta.Width = 110
        '
        'ImporteAlquiler
        '
        Me.ImporteAlquiler.Caption = "Importe Alquiler"
        Me.ImporteAlquiler.FieldName = "ImporteAlquiler"
        Me.ImporteAlquiler.Name = "ImporteAlquiler"
        Me.ImporteAlquiler.Width = 110
        '
        'ReferenciaInmueble
        '
        Me.ReferenciaInmueble.Caption = "Referencia Inmueble"
        Me.ReferenciaInmueble.FieldName = "ReferenciaInmueble"
        Me.ReferenciaInmueble.Name = "ReferenciaInmueble"
        Me.ReferenciaInmueble.Width = 150
        '
        'NumInmueble
        '
        Me.NumInmueble.Caption = "Num"
        Me.NumInmueble.FieldName = "NumInmueble"
        Me.NumInmueble.Name = "NumInmueble"
        Me.NumInmueble.Width = 50
        '
        'OpenFileDialog2
        '
        Me.OpenFileDialog2.FileName = "OpenFileDialog2"
        '
        'Timer_EsperandoDocumentoScaneado
        '
        Me.Timer_EsperandoDocumentoScaneado.Interval = 200
        '
        'Panel_AVISO
        '
        Me.Panel_AVISO.BackColor = System.Drawing.Color.PowderBlue
        Me.Panel_AVISO.Controls.Add(Me.ComboBox_Visita_Hora)
        Me.Panel_AVISO.Controls.Add(Me.SimpleButton15)
        Me.Panel_AVISO.Controls.Add(Me.TextBox_Visita_Texto)
        Me.Panel_AVISO.Controls.Add(Me.Label3)
        Me.Panel_AVISO.Controls.Add(Me.Label1)
        Me.Panel_AVISO.Controls.Add(Me.Date_Visita_Fecha)
        Me.Panel_AVISO.Controls.Add(Me.Label2)
        Me.Panel_AVISO.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Panel_AVISO.Location = New System.Drawing.Point(479, 27)
        Me.Panel_AVISO.Name = "Panel_AVISO"
        Me.Panel_AVISO.Size = New System.Drawing.Size(566, 76)
        Me.Panel_AVISO.TabIndex = 250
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
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(232, 23)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(98, 13)
        Me.Label1.TabIndex = 208
        Me.Label1.Text = "Hora del Aviso :"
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
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(11, 23)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(106, 13)
        Me.Label2.TabIndex = 18
        Me.Label2.Text = "Fecha del Aviso :"
        '
        'Ficha_Propietario
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(633, 428)
        Me.Controls.Add(Me.Panel_AVISO)
        Me.Controls.Add(Me.XtraTabControl1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Picture_logoLamb)
        Me.Controls.Add(Me.Picture_LogoCliente)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Ficha_Propietario"
        Me.Text = "Ficha Propietario"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Picture_logoLamb, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Picture_LogoCliente, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.XtraTabPage1.ResumeLayout(False)
        Me.XtraTabPage1.PerformLayout()
        CType(Me.Picture_AVISO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage2.ResumeLayout(False)
        Me.XtraTabPage2.PerformLayout()
        CType(Me.ProgressBarControl1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage3.ResumeLayout(False)
        CType(Me.GridControl_Lista_InmueblesPropietarios, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_AVISO.ResumeLayout(False)
        Me.Panel_AVISO.PerformLayout()
        CType(Me.ComboBox_Visita_Hora.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Date_Visita_Fecha.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Date_Visita_Fecha.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Picture_AVISO As System.Windows.Forms.PictureBox
    Friend WithEvents SimpleButton3 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents OpenFileDialog2 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents Timer5 As System.Windows.Forms.Timer
    Friend WithEvents Timer_OpenFile2 As System.Windows.Forms.Timer
    Friend WithEvents SimpleButton15 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
End Class
