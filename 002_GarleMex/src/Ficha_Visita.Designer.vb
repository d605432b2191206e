<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Ficha_Visita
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

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Ficha_Visita))
        Me.Picture_logoLamb = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Picture_LogoCliente = New System.Windows.Forms.PictureBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.CheckedListBox_LeGustoSINO = New DevExpress.XtraEditors.CheckedListBoxControl()
        Me.CheckedListBox_InteresadoSINO = New DevExpress.XtraEditors.CheckedListBoxControl()
        Me.Date_FechaVisita = New DevExpress.XtraEditors.DateEdit()
        Me.Date_FechaPrevista = New DevExpress.XtraEditors.DateEdit()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.SimpleButton3 = New DevExpress.XtraEditors.SimpleButton()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.CheckedListBox_SituacionVisita = New DevExpress.XtraEditors.CheckedListBoxControl()
        Me.SimpleButton6 = New DevExpress.XtraEditors.SimpleButton()
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraTabPage5 = New DevExpress.XtraTab.XtraTabPage()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.CheckEdit3 = New DevExpress.XtraEditors.CheckEdit()
        Me.CheckEdit2 = New DevExpress.XtraEditors.CheckEdit()
        Me.CheckEdit1 = New DevExpress.XtraEditors.CheckEdit()
        Me.SimpleButton12 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton11 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton10 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton9 = New DevExpress.XtraEditors.SimpleButton()
        Me.Operaciones01 = New DevExpress.XtraTab.XtraTabPage()
        Me.SimpleButton4 = New DevExpress.XtraEditors.SimpleButton()
        Me.ListView_ListaPropietarios = New System.Windows.Forms.ListView()
        Me.Propietario = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.NIF = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.NumReg = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage()
        Me.Button_AsociarInmueble01 = New DevExpress.XtraEditors.SimpleButton()
        Me.Button_EditarInmueble = New DevExpress.XtraEditors.SimpleButton()
        Me.TextBox_Inmueble_SituacionInmueble = New System.Windows.Forms.TextBox()
        Me.TextBox_Inmueble_TipoInmueble = New System.Windows.Forms.TextBox()
        Me.TextBox_Inmueble_FechaAlta = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.TextBox_Inmueble__ImporteComunidad = New System.Windows.Forms.TextBox()
        Me.TextBox_Inmueble__ImporteVenta = New System.Windows.Forms.TextBox()
        Me.TextBox_Inmueble__ImporteAlquiler = New System.Windows.Forms.TextBox()
        Me.TextBox_Inmueble_ReferenciaCatastral = New System.Windows.Forms.TextBox()
        Me.TextBox_Inmueble_ReferenciaInmobiliaria = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.L_ReferenciaInmobiliaria = New System.Windows.Forms.Label()
        Me.XtraTabPage3 = New DevExpress.XtraTab.XtraTabPage()
        Me.Button_AsociarCliente01 = New DevExpress.XtraEditors.SimpleButton()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.Label_Nif = New System.Windows.Forms.Label()
        Me.TextBox_Cliente_Email = New System.Windows.Forms.TextBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.Label_Email = New System.Windows.Forms.Label()
        Me.Label_Movil = New System.Windows.Forms.Label()
        Me.Button_EditarCliente = New DevExpress.XtraEditors.SimpleButton()
        Me.TextBox_Cliente_Movil = New System.Windows.Forms.TextBox()
        Me.Label_Nombre_Cliente = New System.Windows.Forms.Label()
        Me.TextBox_Cliente_Telefono = New System.Windows.Forms.TextBox()
        Me.TextBox_Cliente_Nif = New System.Windows.Forms.TextBox()
        Me.TextBox_Cliente_Nombre = New System.Windows.Forms.TextBox()
        Me.Label_Tlfn = New System.Windows.Forms.Label()
        Me.Button_EliminarDocumento = New DevExpress.XtraEditors.SimpleButton()
        Me.Label_Informacion = New DevExpress.XtraEditors.LabelControl()
        Me.ProgressBarControl1 = New DevExpress.XtraEditors.ProgressBarControl()
        Me.Button__EscanearDocumento = New DevExpress.XtraEditors.SimpleButton()
        Me.Button_ModificarNombreDocumento = New DevExpress.XtraEditors.SimpleButton()
        Me.Button_AñadirNuevosDocumentos = New DevExpress.XtraEditors.SimpleButton()
        Me.Button_DescargarTodosDocumentos = New DevExpress.XtraEditors.SimpleButton()
        Me.Button_AbrirDocumento = New DevExpress.XtraEditors.SimpleButton()
        Me.ListView1 = New System.Windows.Forms.ListView()
        Me.ColumnHeader3 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader4 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader5 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.ComboBox_HoraPrevista = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.ComboBox_HoraVisita = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Button_AsociarInmueble02 = New DevExpress.XtraEditors.SimpleButton()
        Me.Button_AsociarCliente02 = New DevExpress.XtraEditors.SimpleButton()
        Me.Timer_ClienteAsociado = New System.Windows.Forms.Timer(Me.components)
        Me.Timer_InmuebleAsociado = New System.Windows.Forms.Timer(Me.components)
        Me.OpenFileDialog2 = New System.Windows.Forms.OpenFileDialog()
        Me.Timer5 = New System.Windows.Forms.Timer(Me.components)
        Me.TextBox_Rename_Docu = New System.Windows.Forms.TextBox()
        Me.Timer_OpenFile2 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer_EsperandoDocumentoScaneado = New System.Windows.Forms.Timer(Me.components)
        Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton5 = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.Picture_logoLamb, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picture_LogoCliente, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckedListBox_LeGustoSINO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckedListBox_InteresadoSINO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Date_FechaVisita.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Date_FechaVisita.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Date_FechaPrevista.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Date_FechaPrevista.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckedListBox_SituacionVisita, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.XtraTabPage5.SuspendLayout()
        CType(Me.CheckEdit3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Operaciones01.SuspendLayout()
        Me.XtraTabPage2.SuspendLayout()
        Me.XtraTabPage3.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProgressBarControl1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ComboBox_HoraPrevista.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ComboBox_HoraVisita.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Picture_logoLamb
        '
        Me.Picture_logoLamb.Image = Global.GarleMex.My.Resources.Resources.Logo_CiontrolWebColor
        Me.Picture_logoLamb.Location = New System.Drawing.Point(646, 12)
        Me.Picture_logoLamb.Name = "Picture_logoLamb"
        Me.Picture_logoLamb.Size = New System.Drawing.Size(120, 56)
        Me.Picture_logoLamb.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Picture_logoLamb.TabIndex = 158
        Me.Picture_logoLamb.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = Global.GarleMex.My.Resources.Resources.Visitas_Normal02
        Me.PictureBox1.Location = New System.Drawing.Point(340, 1)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(101, 88)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 157
        Me.PictureBox1.TabStop = False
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
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(456, 192)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(68, 13)
        Me.Label2.TabIndex = 241
        Me.Label2.Text = "Le gustó : "
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(445, 167)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(79, 13)
        Me.Label1.TabIndex = 240
        Me.Label1.Text = "Interesado : "
        '
        'CheckedListBox_LeGustoSINO
        '
        Me.CheckedListBox_LeGustoSINO.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.CheckedListBox_LeGustoSINO.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.CheckedListBox_LeGustoSINO.Appearance.Options.UseBackColor = True
        Me.CheckedListBox_LeGustoSINO.Appearance.Options.UseFont = True
        Me.CheckedListBox_LeGustoSINO.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.CheckedListBox_LeGustoSINO.CheckOnClick = True
        Me.CheckedListBox_LeGustoSINO.ColumnWidth = 40
        Me.CheckedListBox_LeGustoSINO.HighlightedItemStyle = DevExpress.XtraEditors.HighlightStyle.Standard
        Me.CheckedListBox_LeGustoSINO.HotTrackSelectMode = DevExpress.XtraEditors.HotTrackSelectMode.SelectItemOnHotTrackEx
        Me.CheckedListBox_LeGustoSINO.Items.AddRange(New DevExpress.XtraEditors.Controls.CheckedListBoxItem() {New DevExpress.XtraEditors.Controls.CheckedListBoxItem("SI", "SI"), New DevExpress.XtraEditors.Controls.CheckedListBoxItem("NO", "NO")})
        Me.CheckedListBox_LeGustoSINO.Location = New System.Drawing.Point(530, 190)
        Me.CheckedListBox_LeGustoSINO.MultiColumn = True
        Me.CheckedListBox_LeGustoSINO.Name = "CheckedListBox_LeGustoSINO"
        Me.CheckedListBox_LeGustoSINO.Size = New System.Drawing.Size(103, 18)
        Me.CheckedListBox_LeGustoSINO.TabIndex = 239
        '
        'CheckedListBox_InteresadoSINO
        '
        Me.CheckedListBox_InteresadoSINO.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.CheckedListBox_InteresadoSINO.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.CheckedListBox_InteresadoSINO.Appearance.Options.UseBackColor = True
        Me.CheckedListBox_InteresadoSINO.Appearance.Options.UseFont = True
        Me.CheckedListBox_InteresadoSINO.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.CheckedListBox_InteresadoSINO.CheckOnClick = True
        Me.CheckedListBox_InteresadoSINO.ColumnWidth = 40
        Me.CheckedListBox_InteresadoSINO.HighlightedItemStyle = DevExpress.XtraEditors.HighlightStyle.Standard
        Me.CheckedListBox_InteresadoSINO.HotTrackSelectMode = DevExpress.XtraEditors.HotTrackSelectMode.SelectItemOnHotTrackEx
        Me.CheckedListBox_InteresadoSINO.Items.AddRange(New DevExpress.XtraEditors.Controls.CheckedListBoxItem() {New DevExpress.XtraEditors.Controls.CheckedListBoxItem("SI", "SI"), New DevExpress.XtraEditors.Controls.CheckedListBoxItem("NO", "NO")})
        Me.CheckedListBox_InteresadoSINO.Location = New System.Drawing.Point(530, 166)
        Me.CheckedListBox_InteresadoSINO.MultiColumn = True
        Me.CheckedListBox_InteresadoSINO.Name = "CheckedListBox_InteresadoSINO"
        Me.CheckedListBox_InteresadoSINO.Size = New System.Drawing.Size(103, 18)
        Me.CheckedListBox_InteresadoSINO.TabIndex = 238
        '
        'Date_FechaVisita
        '
        Me.Date_FechaVisita.EditValue = Nothing
        Me.Date_FechaVisita.Location = New System.Drawing.Point(138, 189)
        Me.Date_FechaVisita.Name = "Date_FechaVisita"
        Me.Date_FechaVisita.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Date_FechaVisita.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Date_FechaVisita.Properties.Appearance.Options.UseFont = True
        Me.Date_FechaVisita.Properties.Appearance.Options.UseForeColor = True
        Me.Date_FechaVisita.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.Date_FechaVisita.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.Date_FechaVisita.Size = New System.Drawing.Size(98, 20)
        Me.Date_FechaVisita.TabIndex = 237
        '
        'Date_FechaPrevista
        '
        Me.Date_FechaPrevista.EditValue = Nothing
        Me.Date_FechaPrevista.Location = New System.Drawing.Point(138, 164)
        Me.Date_FechaPrevista.Name = "Date_FechaPrevista"
        Me.Date_FechaPrevista.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Date_FechaPrevista.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Date_FechaPrevista.Properties.Appearance.Options.UseFont = True
        Me.Date_FechaPrevista.Properties.Appearance.Options.UseForeColor = True
        Me.Date_FechaPrevista.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.Date_FechaPrevista.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.Date_FechaPrevista.Size = New System.Drawing.Size(98, 20)
        Me.Date_FechaPrevista.TabIndex = 236
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.ForeColor = System.Drawing.Color.Black
        Me.Label54.Location = New System.Drawing.Point(15, 192)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(117, 13)
        Me.Label54.TabIndex = 229
        Me.Label54.Text = "Fecha de la Visita :"
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.ForeColor = System.Drawing.Color.Black
        Me.Label53.Location = New System.Drawing.Point(32, 167)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(100, 13)
        Me.Label53.TabIndex = 228
        Me.Label53.Text = "Fecha Prevista :"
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
        Me.SimpleButton3.Location = New System.Drawing.Point(13, 100)
        Me.SimpleButton3.Name = "SimpleButton3"
        Me.SimpleButton3.Size = New System.Drawing.Size(135, 18)
        Me.SimpleButton3.TabIndex = 242
        Me.SimpleButton3.Text = "Salir sin Guardar"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(32, 136)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(170, 13)
        Me.Label3.TabIndex = 243
        Me.Label3.Text = "SITUACIÓN DE LA VISITA  :"
        '
        'CheckedListBox_SituacionVisita
        '
        Me.CheckedListBox_SituacionVisita.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.CheckedListBox_SituacionVisita.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.CheckedListBox_SituacionVisita.Appearance.Options.UseBackColor = True
        Me.CheckedListBox_SituacionVisita.Appearance.Options.UseFont = True
        Me.CheckedListBox_SituacionVisita.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.CheckedListBox_SituacionVisita.CheckOnClick = True
        Me.CheckedListBox_SituacionVisita.ColumnWidth = 100
        Me.CheckedListBox_SituacionVisita.HighlightedItemStyle = DevExpress.XtraEditors.HighlightStyle.Standard
        Me.CheckedListBox_SituacionVisita.HotTrackSelectMode = DevExpress.XtraEditors.HotTrackSelectMode.SelectItemOnHotTrackEx
        Me.CheckedListBox_SituacionVisita.Items.AddRange(New DevExpress.XtraEditors.Controls.CheckedListBoxItem() {New DevExpress.XtraEditors.Controls.CheckedListBoxItem("Pendiente", "Pendiente"), New DevExpress.XtraEditors.Controls.CheckedListBoxItem("Realizada", "Realizada"), New DevExpress.XtraEditors.Controls.CheckedListBoxItem("Anulada", "Anulada")})
        Me.CheckedListBox_SituacionVisita.Location = New System.Drawing.Point(220, 135)
        Me.CheckedListBox_SituacionVisita.MultiColumn = True
        Me.CheckedListBox_SituacionVisita.Name = "CheckedListBox_SituacionVisita"
        Me.CheckedListBox_SituacionVisita.Size = New System.Drawing.Size(319, 18)
        Me.CheckedListBox_SituacionVisita.TabIndex = 244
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
        Me.SimpleButton6.Location = New System.Drawing.Point(160, 100)
        Me.SimpleButton6.Name = "SimpleButton6"
        Me.SimpleButton6.Size = New System.Drawing.Size(135, 18)
        Me.SimpleButton6.TabIndex = 247
        Me.SimpleButton6.Text = "Guardar Visita"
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
        Me.XtraTabControl1.Location = New System.Drawing.Point(12, 216)
        Me.XtraTabControl1.LookAndFeel.SkinName = "Office 2010 Black"
        Me.XtraTabControl1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage5
        Me.XtraTabControl1.Size = New System.Drawing.Size(759, 208)
        Me.XtraTabControl1.TabIndex = 248
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage5, Me.Operaciones01, Me.XtraTabPage2, Me.XtraTabPage3})
        '
        'XtraTabPage5
        '
        Me.XtraTabPage5.Appearance.Header.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XtraTabPage5.Appearance.Header.Options.UseFont = True
        Me.XtraTabPage5.Controls.Add(Me.SimpleButton1)
        Me.XtraTabPage5.Controls.Add(Me.CheckEdit3)
        Me.XtraTabPage5.Controls.Add(Me.CheckEdit2)
        Me.XtraTabPage5.Controls.Add(Me.CheckEdit1)
        Me.XtraTabPage5.Controls.Add(Me.SimpleButton12)
        Me.XtraTabPage5.Controls.Add(Me.SimpleButton11)
        Me.XtraTabPage5.Controls.Add(Me.SimpleButton10)
        Me.XtraTabPage5.Controls.Add(Me.SimpleButton9)
        Me.XtraTabPage5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XtraTabPage5.Name = "XtraTabPage5"
        Me.XtraTabPage5.Size = New System.Drawing.Size(753, 180)
        Me.XtraTabPage5.Text = "Operaciones"
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Appearance.BackColor = System.Drawing.Color.Black
        Me.SimpleButton1.Appearance.BackColor2 = System.Drawing.Color.Gainsboro
        Me.SimpleButton1.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.SimpleButton1.Appearance.ForeColor = System.Drawing.Color.White
        Me.SimpleButton1.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.SimpleButton1.Appearance.Options.UseBackColor = True
        Me.SimpleButton1.Appearance.Options.UseFont = True
        Me.SimpleButton1.Appearance.Options.UseForeColor = True
        Me.SimpleButton1.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.SimpleButton1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SimpleButton1.Location = New System.Drawing.Point(13, 48)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(383, 27)
        Me.SimpleButton1.TabIndex = 297
        Me.SimpleButton1.Text = "Escanear Documento de Visita ya firmado por el Cliente"
        '
        'CheckEdit3
        '
        Me.CheckEdit3.EditValue = True
        Me.CheckEdit3.Location = New System.Drawing.Point(27, 136)
        Me.CheckEdit3.Name = "CheckEdit3"
        Me.CheckEdit3.Properties.Caption = "Guardar el Documento escaneado en las Fichas de los Propietarios "
        Me.CheckEdit3.Size = New System.Drawing.Size(333, 19)
        Me.CheckEdit3.TabIndex = 296
        '
        'CheckEdit2
        '
        Me.CheckEdit2.EditValue = True
        Me.CheckEdit2.Location = New System.Drawing.Point(27, 111)
        Me.CheckEdit2.Name = "CheckEdit2"
        Me.CheckEdit2.Properties.Caption = "Guardar el Documento escaneado en la Ficha del Inmueble"
        Me.CheckEdit2.Size = New System.Drawing.Size(333, 19)
        Me.CheckEdit2.TabIndex = 295
        '
        'CheckEdit1
        '
        Me.CheckEdit1.EditValue = True
        Me.CheckEdit1.Location = New System.Drawing.Point(27, 86)
        Me.CheckEdit1.Name = "CheckEdit1"
        Me.CheckEdit1.Properties.Caption = "Guardar el Documento escaneado en la Ficha del Cliente"
        Me.CheckEdit1.Size = New System.Drawing.Size(311, 19)
        Me.CheckEdit1.TabIndex = 294
        '
        'SimpleButton12
        '
        Me.SimpleButton12.Appearance.BackColor = System.Drawing.Color.Black
        Me.SimpleButton12.Appearance.BackColor2 = System.Drawing.Color.Gainsboro
        Me.SimpleButton12.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.SimpleButton12.Appearance.ForeColor = System.Drawing.Color.White
        Me.SimpleButton12.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.SimpleButton12.Appearance.Options.UseBackColor = True
        Me.SimpleButton12.Appearance.Options.UseFont = True
        Me.SimpleButton12.Appearance.Options.UseForeColor = True
        Me.SimpleButton12.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.SimpleButton12.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SimpleButton12.Location = New System.Drawing.Point(13, 13)
        Me.SimpleButton12.Name = "SimpleButton12"
        Me.SimpleButton12.Size = New System.Drawing.Size(383, 27)
        Me.SimpleButton12.TabIndex = 293
        Me.SimpleButton12.Text = "Imprimir Directamente el reporte de Visita"
        '
        'SimpleButton11
        '
        Me.SimpleButton11.Appearance.BackColor = System.Drawing.Color.Black
        Me.SimpleButton11.Appearance.BackColor2 = System.Drawing.Color.Gainsboro
        Me.SimpleButton11.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.SimpleButton11.Appearance.ForeColor = System.Drawing.Color.White
        Me.SimpleButton11.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.SimpleButton11.Appearance.Options.UseBackColor = True
        Me.SimpleButton11.Appearance.Options.UseFont = True
        Me.SimpleButton11.Appearance.Options.UseForeColor = True
        Me.SimpleButton11.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.SimpleButton11.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SimpleButton11.Location = New System.Drawing.Point(409, 13)
        Me.SimpleButton11.Name = "SimpleButton11"
        Me.SimpleButton11.Size = New System.Drawing.Size(331, 27)
        Me.SimpleButton11.TabIndex = 292
        Me.SimpleButton11.Text = "Editar Reporte de Visita para Imprimir"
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
        Me.SimpleButton10.Location = New System.Drawing.Point(566, 190)
        Me.SimpleButton10.Name = "SimpleButton10"
        Me.SimpleButton10.Size = New System.Drawing.Size(162, 18)
        Me.SimpleButton10.TabIndex = 280
        Me.SimpleButton10.Text = "Editar Reporte de Visita"
        '
        'SimpleButton9
        '
        Me.SimpleButton9.Appearance.BackColor = System.Drawing.Color.Black
        Me.SimpleButton9.Appearance.BackColor2 = System.Drawing.Color.Gainsboro
        Me.SimpleButton9.Appearance.ForeColor = System.Drawing.Color.White
        Me.SimpleButton9.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.SimpleButton9.Appearance.Options.UseBackColor = True
        Me.SimpleButton9.Appearance.Options.UseForeColor = True
        Me.SimpleButton9.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.SimpleButton9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SimpleButton9.Location = New System.Drawing.Point(566, 214)
        Me.SimpleButton9.Name = "SimpleButton9"
        Me.SimpleButton9.Size = New System.Drawing.Size(162, 18)
        Me.SimpleButton9.TabIndex = 278
        Me.SimpleButton9.Text = "Editar Propietario Seleccionado"
        '
        'Operaciones01
        '
        Me.Operaciones01.Controls.Add(Me.SimpleButton4)
        Me.Operaciones01.Controls.Add(Me.ListView_ListaPropietarios)
        Me.Operaciones01.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Operaciones01.Name = "Operaciones01"
        Me.Operaciones01.Size = New System.Drawing.Size(753, 180)
        Me.Operaciones01.Text = "Propietarios"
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
        Me.SimpleButton4.Location = New System.Drawing.Point(551, 11)
        Me.SimpleButton4.Name = "SimpleButton4"
        Me.SimpleButton4.Size = New System.Drawing.Size(135, 18)
        Me.SimpleButton4.TabIndex = 281
        Me.SimpleButton4.Text = "Editar Propietario"
        '
        'ListView_ListaPropietarios
        '
        Me.ListView_ListaPropietarios.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.Propietario, Me.NIF, Me.NumReg})
        Me.ListView_ListaPropietarios.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListView_ListaPropietarios.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ListView_ListaPropietarios.FullRowSelect = True
        Me.ListView_ListaPropietarios.GridLines = True
        Me.ListView_ListaPropietarios.HideSelection = False
        Me.ListView_ListaPropietarios.Location = New System.Drawing.Point(9, 11)
        Me.ListView_ListaPropietarios.Name = "ListView_ListaPropietarios"
        Me.ListView_ListaPropietarios.Size = New System.Drawing.Size(536, 166)
        Me.ListView_ListaPropietarios.TabIndex = 280
        Me.ListView_ListaPropietarios.UseCompatibleStateImageBehavior = False
        Me.ListView_ListaPropietarios.View = System.Windows.Forms.View.Details
        '
        'Propietario
        '
        Me.Propietario.Text = "Propietarios"
        Me.Propietario.Width = 360
        '
        'NIF
        '
        Me.NIF.Text = "N.I.F. / C.I.F."
        Me.NIF.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NIF.Width = 150
        '
        'NumReg
        '
        Me.NumReg.Text = "Num"
        Me.NumReg.Width = 0
        '
        'XtraTabPage2
        '
        Me.XtraTabPage2.Appearance.Header.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XtraTabPage2.Appearance.Header.Options.UseFont = True
        Me.XtraTabPage2.Controls.Add(Me.Button_AsociarInmueble01)
        Me.XtraTabPage2.Controls.Add(Me.Button_EditarInmueble)
        Me.XtraTabPage2.Controls.Add(Me.TextBox_Inmueble_SituacionInmueble)
        Me.XtraTabPage2.Controls.Add(Me.TextBox_Inmueble_TipoInmueble)
        Me.XtraTabPage2.Controls.Add(Me.TextBox_Inmueble_FechaAlta)
        Me.XtraTabPage2.Controls.Add(Me.Label12)
        Me.XtraTabPage2.Controls.Add(Me.TextBox_Inmueble__ImporteComunidad)
        Me.XtraTabPage2.Controls.Add(Me.TextBox_Inmueble__ImporteVenta)
        Me.XtraTabPage2.Controls.Add(Me.TextBox_Inmueble__ImporteAlquiler)
        Me.XtraTabPage2.Controls.Add(Me.TextBox_Inmueble_ReferenciaCatastral)
        Me.XtraTabPage2.Controls.Add(Me.TextBox_Inmueble_ReferenciaInmobiliaria)
        Me.XtraTabPage2.Controls.Add(Me.Label6)
        Me.XtraTabPage2.Controls.Add(Me.Label8)
        Me.XtraTabPage2.Controls.Add(Me.Label7)
        Me.XtraTabPage2.Controls.Add(Me.Label9)
        Me.XtraTabPage2.Controls.Add(Me.Label10)
        Me.XtraTabPage2.Controls.Add(Me.Label11)
        Me.XtraTabPage2.Controls.Add(Me.L_ReferenciaInmobiliaria)
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Size = New System.Drawing.Size(753, 180)
        Me.XtraTabPage2.Text = "Inmueble"
        '
        'Button_AsociarInmueble01
        '
        Me.Button_AsociarInmueble01.Appearance.BackColor = System.Drawing.Color.Black
        Me.Button_AsociarInmueble01.Appearance.BackColor2 = System.Drawing.Color.Gainsboro
        Me.Button_AsociarInmueble01.Appearance.ForeColor = System.Drawing.Color.White
        Me.Button_AsociarInmueble01.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.Button_AsociarInmueble01.Appearance.Options.UseBackColor = True
        Me.Button_AsociarInmueble01.Appearance.Options.UseForeColor = True
        Me.Button_AsociarInmueble01.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.Button_AsociarInmueble01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_AsociarInmueble01.Location = New System.Drawing.Point(170, 125)
        Me.Button_AsociarInmueble01.Name = "Button_AsociarInmueble01"
        Me.Button_AsociarInmueble01.Size = New System.Drawing.Size(180, 18)
        Me.Button_AsociarInmueble01.TabIndex = 277
        Me.Button_AsociarInmueble01.Text = "Asociar Inmueble a Esta Visita"
        Me.Button_AsociarInmueble01.Visible = False
        '
        'Button_EditarInmueble
        '
        Me.Button_EditarInmueble.Appearance.BackColor = System.Drawing.Color.Black
        Me.Button_EditarInmueble.Appearance.BackColor2 = System.Drawing.Color.Gainsboro
        Me.Button_EditarInmueble.Appearance.ForeColor = System.Drawing.Color.White
        Me.Button_EditarInmueble.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.Button_EditarInmueble.Appearance.Options.UseBackColor = True
        Me.Button_EditarInmueble.Appearance.Options.UseForeColor = True
        Me.Button_EditarInmueble.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.Button_EditarInmueble.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_EditarInmueble.Location = New System.Drawing.Point(22, 125)
        Me.Button_EditarInmueble.Name = "Button_EditarInmueble"
        Me.Button_EditarInmueble.Size = New System.Drawing.Size(135, 18)
        Me.Button_EditarInmueble.TabIndex = 267
        Me.Button_EditarInmueble.Text = "Editar Inmueble"
        '
        'TextBox_Inmueble_SituacionInmueble
        '
        Me.TextBox_Inmueble_SituacionInmueble.BackColor = System.Drawing.Color.Ivory
        Me.TextBox_Inmueble_SituacionInmueble.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Inmueble_SituacionInmueble.ForeColor = System.Drawing.Color.Blue
        Me.TextBox_Inmueble_SituacionInmueble.Location = New System.Drawing.Point(524, 36)
        Me.TextBox_Inmueble_SituacionInmueble.Name = "TextBox_Inmueble_SituacionInmueble"
        Me.TextBox_Inmueble_SituacionInmueble.ReadOnly = True
        Me.TextBox_Inmueble_SituacionInmueble.Size = New System.Drawing.Size(184, 20)
        Me.TextBox_Inmueble_SituacionInmueble.TabIndex = 266
        '
        'TextBox_Inmueble_TipoInmueble
        '
        Me.TextBox_Inmueble_TipoInmueble.BackColor = System.Drawing.Color.Ivory
        Me.TextBox_Inmueble_TipoInmueble.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Inmueble_TipoInmueble.ForeColor = System.Drawing.Color.Blue
        Me.TextBox_Inmueble_TipoInmueble.Location = New System.Drawing.Point(170, 36)
        Me.TextBox_Inmueble_TipoInmueble.Name = "TextBox_Inmueble_TipoInmueble"
        Me.TextBox_Inmueble_TipoInmueble.ReadOnly = True
        Me.TextBox_Inmueble_TipoInmueble.Size = New System.Drawing.Size(193, 20)
        Me.TextBox_Inmueble_TipoInmueble.TabIndex = 265
        '
        'TextBox_Inmueble_FechaAlta
        '
        Me.TextBox_Inmueble_FechaAlta.BackColor = System.Drawing.Color.Ivory
        Me.TextBox_Inmueble_FechaAlta.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Inmueble_FechaAlta.ForeColor = System.Drawing.Color.Blue
        Me.TextBox_Inmueble_FechaAlta.Location = New System.Drawing.Point(524, 13)
        Me.TextBox_Inmueble_FechaAlta.Name = "TextBox_Inmueble_FechaAlta"
        Me.TextBox_Inmueble_FechaAlta.ReadOnly = True
        Me.TextBox_Inmueble_FechaAlta.Size = New System.Drawing.Size(84, 20)
        Me.TextBox_Inmueble_FechaAlta.TabIndex = 264
        Me.TextBox_Inmueble_FechaAlta.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Black
        Me.Label12.Location = New System.Drawing.Point(499, 85)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(123, 13)
        Me.Label12.TabIndex = 263
        Me.Label12.Text = "Importe Comunidad :"
        '
        'TextBox_Inmueble__ImporteComunidad
        '
        Me.TextBox_Inmueble__ImporteComunidad.BackColor = System.Drawing.Color.Ivory
        Me.TextBox_Inmueble__ImporteComunidad.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Inmueble__ImporteComunidad.ForeColor = System.Drawing.Color.Blue
        Me.TextBox_Inmueble__ImporteComunidad.Location = New System.Drawing.Point(623, 82)
        Me.TextBox_Inmueble__ImporteComunidad.Name = "TextBox_Inmueble__ImporteComunidad"
        Me.TextBox_Inmueble__ImporteComunidad.ReadOnly = True
        Me.TextBox_Inmueble__ImporteComunidad.Size = New System.Drawing.Size(100, 20)
        Me.TextBox_Inmueble__ImporteComunidad.TabIndex = 262
        Me.TextBox_Inmueble__ImporteComunidad.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_Inmueble__ImporteVenta
        '
        Me.TextBox_Inmueble__ImporteVenta.BackColor = System.Drawing.Color.Ivory
        Me.TextBox_Inmueble__ImporteVenta.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Inmueble__ImporteVenta.ForeColor = System.Drawing.Color.Blue
        Me.TextBox_Inmueble__ImporteVenta.Location = New System.Drawing.Point(170, 82)
        Me.TextBox_Inmueble__ImporteVenta.Name = "TextBox_Inmueble__ImporteVenta"
        Me.TextBox_Inmueble__ImporteVenta.ReadOnly = True
        Me.TextBox_Inmueble__ImporteVenta.Size = New System.Drawing.Size(100, 20)
        Me.TextBox_Inmueble__ImporteVenta.TabIndex = 261
        Me.TextBox_Inmueble__ImporteVenta.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_Inmueble__ImporteAlquiler
        '
        Me.TextBox_Inmueble__ImporteAlquiler.BackColor = System.Drawing.Color.Ivory
        Me.TextBox_Inmueble__ImporteAlquiler.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Inmueble__ImporteAlquiler.ForeColor = System.Drawing.Color.Blue
        Me.TextBox_Inmueble__ImporteAlquiler.Location = New System.Drawing.Point(385, 82)
        Me.TextBox_Inmueble__ImporteAlquiler.Name = "TextBox_Inmueble__ImporteAlquiler"
        Me.TextBox_Inmueble__ImporteAlquiler.ReadOnly = True
        Me.TextBox_Inmueble__ImporteAlquiler.Size = New System.Drawing.Size(100, 20)
        Me.TextBox_Inmueble__ImporteAlquiler.TabIndex = 260
        Me.TextBox_Inmueble__ImporteAlquiler.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_Inmueble_ReferenciaCatastral
        '
        Me.TextBox_Inmueble_ReferenciaCatastral.BackColor = System.Drawing.Color.Ivory
        Me.TextBox_Inmueble_ReferenciaCatastral.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Inmueble_ReferenciaCatastral.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox_Inmueble_ReferenciaCatastral.Location = New System.Drawing.Point(170, 59)
        Me.TextBox_Inmueble_ReferenciaCatastral.MaxLength = 50
        Me.TextBox_Inmueble_ReferenciaCatastral.Name = "TextBox_Inmueble_ReferenciaCatastral"
        Me.TextBox_Inmueble_ReferenciaCatastral.ReadOnly = True
        Me.TextBox_Inmueble_ReferenciaCatastral.Size = New System.Drawing.Size(359, 20)
        Me.TextBox_Inmueble_ReferenciaCatastral.TabIndex = 259
        '
        'TextBox_Inmueble_ReferenciaInmobiliaria
        '
        Me.TextBox_Inmueble_ReferenciaInmobiliaria.BackColor = System.Drawing.Color.Ivory
        Me.TextBox_Inmueble_ReferenciaInmobiliaria.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Inmueble_ReferenciaInmobiliaria.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox_Inmueble_ReferenciaInmobiliaria.Location = New System.Drawing.Point(170, 13)
        Me.TextBox_Inmueble_ReferenciaInmobiliaria.Name = "TextBox_Inmueble_ReferenciaInmobiliaria"
        Me.TextBox_Inmueble_ReferenciaInmobiliaria.ReadOnly = True
        Me.TextBox_Inmueble_ReferenciaInmobiliaria.Size = New System.Drawing.Size(193, 20)
        Me.TextBox_Inmueble_ReferenciaInmobiliaria.TabIndex = 258
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(33, 63)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(131, 13)
        Me.Label6.TabIndex = 257
        Me.Label6.Text = "Referencia Catastral :"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(276, 86)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(103, 13)
        Me.Label8.TabIndex = 256
        Me.Label8.Text = "Importe Alquiler :"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(70, 85)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(94, 13)
        Me.Label7.TabIndex = 255
        Me.Label7.Text = "Importe Venta :"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.Location = New System.Drawing.Point(374, 39)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(144, 13)
        Me.Label9.TabIndex = 254
        Me.Label9.Text = "Situación del Inmueble :"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Location = New System.Drawing.Point(424, 16)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(94, 13)
        Me.Label10.TabIndex = 253
        Me.Label10.Text = "Fecha de Alta :"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.Location = New System.Drawing.Point(51, 39)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(113, 13)
        Me.Label11.TabIndex = 252
        Me.Label11.Text = "Tipo de Inmueble :"
        '
        'L_ReferenciaInmobiliaria
        '
        Me.L_ReferenciaInmobiliaria.AutoSize = True
        Me.L_ReferenciaInmobiliaria.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_ReferenciaInmobiliaria.ForeColor = System.Drawing.Color.Black
        Me.L_ReferenciaInmobiliaria.Location = New System.Drawing.Point(19, 16)
        Me.L_ReferenciaInmobiliaria.Name = "L_ReferenciaInmobiliaria"
        Me.L_ReferenciaInmobiliaria.Size = New System.Drawing.Size(145, 13)
        Me.L_ReferenciaInmobiliaria.TabIndex = 251
        Me.L_ReferenciaInmobiliaria.Text = "Referencia Inmobiliaria :"
        '
        'XtraTabPage3
        '
        Me.XtraTabPage3.Appearance.Header.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XtraTabPage3.Appearance.Header.Options.UseFont = True
        Me.XtraTabPage3.Controls.Add(Me.Button_AsociarCliente01)
        Me.XtraTabPage3.Controls.Add(Me.PictureBox2)
        Me.XtraTabPage3.Controls.Add(Me.Label_Nif)
        Me.XtraTabPage3.Controls.Add(Me.TextBox_Cliente_Email)
        Me.XtraTabPage3.Controls.Add(Me.PictureBox3)
        Me.XtraTabPage3.Controls.Add(Me.Label_Email)
        Me.XtraTabPage3.Controls.Add(Me.Label_Movil)
        Me.XtraTabPage3.Controls.Add(Me.Button_EditarCliente)
        Me.XtraTabPage3.Controls.Add(Me.TextBox_Cliente_Movil)
        Me.XtraTabPage3.Controls.Add(Me.Label_Nombre_Cliente)
        Me.XtraTabPage3.Controls.Add(Me.TextBox_Cliente_Telefono)
        Me.XtraTabPage3.Controls.Add(Me.TextBox_Cliente_Nif)
        Me.XtraTabPage3.Controls.Add(Me.TextBox_Cliente_Nombre)
        Me.XtraTabPage3.Controls.Add(Me.Label_Tlfn)
        Me.XtraTabPage3.Name = "XtraTabPage3"
        Me.XtraTabPage3.Size = New System.Drawing.Size(753, 180)
        Me.XtraTabPage3.Text = "Cliente"
        '
        'Button_AsociarCliente01
        '
        Me.Button_AsociarCliente01.Appearance.BackColor = System.Drawing.Color.Black
        Me.Button_AsociarCliente01.Appearance.BackColor2 = System.Drawing.Color.Gainsboro
        Me.Button_AsociarCliente01.Appearance.ForeColor = System.Drawing.Color.White
        Me.Button_AsociarCliente01.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.Button_AsociarCliente01.Appearance.Options.UseBackColor = True
        Me.Button_AsociarCliente01.Appearance.Options.UseForeColor = True
        Me.Button_AsociarCliente01.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.Button_AsociarCliente01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_AsociarCliente01.Location = New System.Drawing.Point(22, 139)
        Me.Button_AsociarCliente01.Name = "Button_AsociarCliente01"
        Me.Button_AsociarCliente01.Size = New System.Drawing.Size(180, 18)
        Me.Button_AsociarCliente01.TabIndex = 278
        Me.Button_AsociarCliente01.Text = "Asociar Cliente a Esta Visita"
        Me.Button_AsociarCliente01.Visible = False
        '
        'PictureBox2
        '
        Me.PictureBox2.BackgroundImage = Global.GarleMex.My.Resources.Resources.IconoEmail
        Me.PictureBox2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox2.Location = New System.Drawing.Point(399, 86)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(41, 34)
        Me.PictureBox2.TabIndex = 272
        Me.PictureBox2.TabStop = False
        '
        'Label_Nif
        '
        Me.Label_Nif.AutoSize = True
        Me.Label_Nif.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Nif.ForeColor = System.Drawing.Color.Black
        Me.Label_Nif.Location = New System.Drawing.Point(532, 18)
        Me.Label_Nif.Name = "Label_Nif"
        Me.Label_Nif.Size = New System.Drawing.Size(39, 13)
        Me.Label_Nif.TabIndex = 264
        Me.Label_Nif.Text = "N.I.F:"
        '
        'TextBox_Cliente_Email
        '
        Me.TextBox_Cliente_Email.BackColor = System.Drawing.Color.Ivory
        Me.TextBox_Cliente_Email.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Cliente_Email.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox_Cliente_Email.Location = New System.Drawing.Point(69, 92)
        Me.TextBox_Cliente_Email.Name = "TextBox_Cliente_Email"
        Me.TextBox_Cliente_Email.ReadOnly = True
        Me.TextBox_Cliente_Email.Size = New System.Drawing.Size(324, 20)
        Me.TextBox_Cliente_Email.TabIndex = 271
        '
        'PictureBox3
        '
        Me.PictureBox3.BackgroundImage = Global.GarleMex.My.Resources.Resources.IconoEmail
        Me.PictureBox3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(398, 40)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(41, 40)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox3.TabIndex = 273
        Me.PictureBox3.TabStop = False
        '
        'Label_Email
        '
        Me.Label_Email.AutoSize = True
        Me.Label_Email.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Email.ForeColor = System.Drawing.Color.Black
        Me.Label_Email.Location = New System.Drawing.Point(24, 94)
        Me.Label_Email.Name = "Label_Email"
        Me.Label_Email.Size = New System.Drawing.Size(41, 13)
        Me.Label_Email.TabIndex = 268
        Me.Label_Email.Text = "Email:"
        '
        'Label_Movil
        '
        Me.Label_Movil.AutoSize = True
        Me.Label_Movil.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Movil.ForeColor = System.Drawing.Color.Black
        Me.Label_Movil.Location = New System.Drawing.Point(253, 56)
        Me.Label_Movil.Name = "Label_Movil"
        Me.Label_Movil.Size = New System.Drawing.Size(41, 13)
        Me.Label_Movil.TabIndex = 267
        Me.Label_Movil.Text = "Movil:"
        '
        'Button_EditarCliente
        '
        Me.Button_EditarCliente.Appearance.BackColor = System.Drawing.Color.Black
        Me.Button_EditarCliente.Appearance.BackColor2 = System.Drawing.Color.Gainsboro
        Me.Button_EditarCliente.Appearance.ForeColor = System.Drawing.Color.White
        Me.Button_EditarCliente.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.Button_EditarCliente.Appearance.Options.UseBackColor = True
        Me.Button_EditarCliente.Appearance.Options.UseForeColor = True
        Me.Button_EditarCliente.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.Button_EditarCliente.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_EditarCliente.Location = New System.Drawing.Point(214, 139)
        Me.Button_EditarCliente.Name = "Button_EditarCliente"
        Me.Button_EditarCliente.Size = New System.Drawing.Size(226, 18)
        Me.Button_EditarCliente.TabIndex = 265
        Me.Button_EditarCliente.Text = "Editar Cliente"
        '
        'TextBox_Cliente_Movil
        '
        Me.TextBox_Cliente_Movil.BackColor = System.Drawing.Color.Ivory
        Me.TextBox_Cliente_Movil.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Cliente_Movil.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox_Cliente_Movil.Location = New System.Drawing.Point(300, 53)
        Me.TextBox_Cliente_Movil.Name = "TextBox_Cliente_Movil"
        Me.TextBox_Cliente_Movil.ReadOnly = True
        Me.TextBox_Cliente_Movil.Size = New System.Drawing.Size(92, 20)
        Me.TextBox_Cliente_Movil.TabIndex = 270
        '
        'Label_Nombre_Cliente
        '
        Me.Label_Nombre_Cliente.AutoSize = True
        Me.Label_Nombre_Cliente.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Nombre_Cliente.ForeColor = System.Drawing.Color.Black
        Me.Label_Nombre_Cliente.Location = New System.Drawing.Point(15, 20)
        Me.Label_Nombre_Cliente.Name = "Label_Nombre_Cliente"
        Me.Label_Nombre_Cliente.Size = New System.Drawing.Size(50, 13)
        Me.Label_Nombre_Cliente.TabIndex = 262
        Me.Label_Nombre_Cliente.Text = "Cliente:"
        '
        'TextBox_Cliente_Telefono
        '
        Me.TextBox_Cliente_Telefono.BackColor = System.Drawing.Color.Ivory
        Me.TextBox_Cliente_Telefono.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Cliente_Telefono.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox_Cliente_Telefono.Location = New System.Drawing.Point(82, 53)
        Me.TextBox_Cliente_Telefono.Name = "TextBox_Cliente_Telefono"
        Me.TextBox_Cliente_Telefono.ReadOnly = True
        Me.TextBox_Cliente_Telefono.Size = New System.Drawing.Size(92, 20)
        Me.TextBox_Cliente_Telefono.TabIndex = 269
        '
        'TextBox_Cliente_Nif
        '
        Me.TextBox_Cliente_Nif.BackColor = System.Drawing.Color.Ivory
        Me.TextBox_Cliente_Nif.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Cliente_Nif.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox_Cliente_Nif.Location = New System.Drawing.Point(577, 15)
        Me.TextBox_Cliente_Nif.Name = "TextBox_Cliente_Nif"
        Me.TextBox_Cliente_Nif.ReadOnly = True
        Me.TextBox_Cliente_Nif.Size = New System.Drawing.Size(144, 20)
        Me.TextBox_Cliente_Nif.TabIndex = 263
        '
        'TextBox_Cliente_Nombre
        '
        Me.TextBox_Cliente_Nombre.BackColor = System.Drawing.Color.Ivory
        Me.TextBox_Cliente_Nombre.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Cliente_Nombre.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox_Cliente_Nombre.Location = New System.Drawing.Point(69, 17)
        Me.TextBox_Cliente_Nombre.Name = "TextBox_Cliente_Nombre"
        Me.TextBox_Cliente_Nombre.ReadOnly = True
        Me.TextBox_Cliente_Nombre.Size = New System.Drawing.Size(457, 20)
        Me.TextBox_Cliente_Nombre.TabIndex = 261
        '
        'Label_Tlfn
        '
        Me.Label_Tlfn.AutoSize = True
        Me.Label_Tlfn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Tlfn.ForeColor = System.Drawing.Color.Black
        Me.Label_Tlfn.Location = New System.Drawing.Point(15, 57)
        Me.Label_Tlfn.Name = "Label_Tlfn"
        Me.Label_Tlfn.Size = New System.Drawing.Size(61, 13)
        Me.Label_Tlfn.TabIndex = 266
        Me.Label_Tlfn.Text = "Teléfono:"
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
        Me.Button_EliminarDocumento.Location = New System.Drawing.Point(12, 605)
        Me.Button_EliminarDocumento.Name = "Button_EliminarDocumento"
        Me.Button_EliminarDocumento.Size = New System.Drawing.Size(180, 18)
        Me.Button_EliminarDocumento.TabIndex = 257
        Me.Button_EliminarDocumento.Text = "Eliminar Documento"
        '
        'Label_Informacion
        '
        Me.Label_Informacion.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.Label_Informacion.Appearance.BackColor2 = System.Drawing.Color.Transparent
        Me.Label_Informacion.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label_Informacion.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.Label_Informacion.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.Label_Informacion.Location = New System.Drawing.Point(12, 548)
        Me.Label_Informacion.Name = "Label_Informacion"
        Me.Label_Informacion.Size = New System.Drawing.Size(754, 14)
        Me.Label_Informacion.TabIndex = 256
        '
        'ProgressBarControl1
        '
        Me.ProgressBarControl1.Location = New System.Drawing.Point(12, 566)
        Me.ProgressBarControl1.Name = "ProgressBarControl1"
        Me.ProgressBarControl1.Properties.ShowTitle = True
        Me.ProgressBarControl1.Size = New System.Drawing.Size(759, 15)
        Me.ProgressBarControl1.TabIndex = 255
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
        Me.Button__EscanearDocumento.Location = New System.Drawing.Point(198, 605)
        Me.Button__EscanearDocumento.Name = "Button__EscanearDocumento"
        Me.Button__EscanearDocumento.Size = New System.Drawing.Size(180, 18)
        Me.Button__EscanearDocumento.TabIndex = 254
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
        Me.Button_ModificarNombreDocumento.Location = New System.Drawing.Point(384, 605)
        Me.Button_ModificarNombreDocumento.Name = "Button_ModificarNombreDocumento"
        Me.Button_ModificarNombreDocumento.Size = New System.Drawing.Size(180, 18)
        Me.Button_ModificarNombreDocumento.TabIndex = 253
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
        Me.Button_AñadirNuevosDocumentos.Location = New System.Drawing.Point(12, 584)
        Me.Button_AñadirNuevosDocumentos.Name = "Button_AñadirNuevosDocumentos"
        Me.Button_AñadirNuevosDocumentos.Size = New System.Drawing.Size(180, 18)
        Me.Button_AñadirNuevosDocumentos.TabIndex = 252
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
        Me.Button_DescargarTodosDocumentos.Location = New System.Drawing.Point(384, 584)
        Me.Button_DescargarTodosDocumentos.Name = "Button_DescargarTodosDocumentos"
        Me.Button_DescargarTodosDocumentos.Size = New System.Drawing.Size(180, 18)
        Me.Button_DescargarTodosDocumentos.TabIndex = 251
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
        Me.Button_AbrirDocumento.Location = New System.Drawing.Point(198, 584)
        Me.Button_AbrirDocumento.Name = "Button_AbrirDocumento"
        Me.Button_AbrirDocumento.Size = New System.Drawing.Size(180, 18)
        Me.Button_AbrirDocumento.TabIndex = 250
        Me.Button_AbrirDocumento.Text = "Abrir Documento"
        '
        'ListView1
        '
        Me.ListView1.AllowDrop = True
        Me.ListView1.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader3, Me.ColumnHeader4, Me.ColumnHeader5})
        Me.ListView1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListView1.FullRowSelect = True
        Me.ListView1.LargeImageList = Me.ImageList1
        Me.ListView1.Location = New System.Drawing.Point(12, 427)
        Me.ListView1.MultiSelect = False
        Me.ListView1.Name = "ListView1"
        Me.ListView1.Size = New System.Drawing.Size(754, 115)
        Me.ListView1.SmallImageList = Me.ImageList1
        Me.ListView1.TabIndex = 249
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
        Me.ColumnHeader4.Width = 610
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
        'PictureBox4
        '
        Me.PictureBox4.Image = CType(resources.GetObject("PictureBox4.Image"), System.Drawing.Image)
        Me.PictureBox4.Location = New System.Drawing.Point(714, 155)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(49, 65)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox4.TabIndex = 258
        Me.PictureBox4.TabStop = False
        '
        'ComboBox_HoraPrevista
        '
        Me.ComboBox_HoraPrevista.Location = New System.Drawing.Point(357, 164)
        Me.ComboBox_HoraPrevista.Name = "ComboBox_HoraPrevista"
        Me.ComboBox_HoraPrevista.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ComboBox_HoraPrevista.Size = New System.Drawing.Size(63, 20)
        Me.ComboBox_HoraPrevista.TabIndex = 260
        '
        'ComboBox_HoraVisita
        '
        Me.ComboBox_HoraVisita.Location = New System.Drawing.Point(357, 188)
        Me.ComboBox_HoraVisita.Name = "ComboBox_HoraVisita"
        Me.ComboBox_HoraVisita.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ComboBox_HoraVisita.Size = New System.Drawing.Size(63, 20)
        Me.ComboBox_HoraVisita.TabIndex = 261
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(259, 167)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(92, 13)
        Me.Label4.TabIndex = 262
        Me.Label4.Text = "Hora Prevista :"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(242, 192)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(109, 13)
        Me.Label5.TabIndex = 263
        Me.Label5.Text = "Hora de la Visita :"
        '
        'Button_AsociarInmueble02
        '
        Me.Button_AsociarInmueble02.Appearance.BackColor = System.Drawing.Color.Black
        Me.Button_AsociarInmueble02.Appearance.BackColor2 = System.Drawing.Color.Gainsboro
        Me.Button_AsociarInmueble02.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Button_AsociarInmueble02.Appearance.ForeColor = System.Drawing.Color.White
        Me.Button_AsociarInmueble02.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.Button_AsociarInmueble02.Appearance.Options.UseBackColor = True
        Me.Button_AsociarInmueble02.Appearance.Options.UseFont = True
        Me.Button_AsociarInmueble02.Appearance.Options.UseForeColor = True
        Me.Button_AsociarInmueble02.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.Button_AsociarInmueble02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_AsociarInmueble02.Location = New System.Drawing.Point(540, 84)
        Me.Button_AsociarInmueble02.Name = "Button_AsociarInmueble02"
        Me.Button_AsociarInmueble02.Size = New System.Drawing.Size(227, 24)
        Me.Button_AsociarInmueble02.TabIndex = 278
        Me.Button_AsociarInmueble02.Text = "Asociar Inmueble a Esta Visita"
        Me.Button_AsociarInmueble02.Visible = False
        '
        'Button_AsociarCliente02
        '
        Me.Button_AsociarCliente02.Appearance.BackColor = System.Drawing.Color.Black
        Me.Button_AsociarCliente02.Appearance.BackColor2 = System.Drawing.Color.Gainsboro
        Me.Button_AsociarCliente02.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Button_AsociarCliente02.Appearance.ForeColor = System.Drawing.Color.White
        Me.Button_AsociarCliente02.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.Button_AsociarCliente02.Appearance.Options.UseBackColor = True
        Me.Button_AsociarCliente02.Appearance.Options.UseFont = True
        Me.Button_AsociarCliente02.Appearance.Options.UseForeColor = True
        Me.Button_AsociarCliente02.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.Button_AsociarCliente02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_AsociarCliente02.Location = New System.Drawing.Point(539, 114)
        Me.Button_AsociarCliente02.Name = "Button_AsociarCliente02"
        Me.Button_AsociarCliente02.Size = New System.Drawing.Size(227, 24)
        Me.Button_AsociarCliente02.TabIndex = 279
        Me.Button_AsociarCliente02.Text = "Asociar Cliente a Esta Visita"
        Me.Button_AsociarCliente02.Visible = False
        '
        'OpenFileDialog2
        '
        Me.OpenFileDialog2.FileName = "OpenFileDialog2"
        '
        'TextBox_Rename_Docu
        '
        Me.TextBox_Rename_Docu.BackColor = System.Drawing.SystemColors.Info
        Me.TextBox_Rename_Docu.Location = New System.Drawing.Point(13, 545)
        Me.TextBox_Rename_Docu.Name = "TextBox_Rename_Docu"
        Me.TextBox_Rename_Docu.Size = New System.Drawing.Size(728, 20)
        Me.TextBox_Rename_Docu.TabIndex = 280
        Me.TextBox_Rename_Docu.Visible = False
        '
        'Timer_EsperandoDocumentoScaneado
        '
        Me.Timer_EsperandoDocumentoScaneado.Interval = 200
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
        Me.SimpleButton2.Location = New System.Drawing.Point(306, 100)
        Me.SimpleButton2.Name = "SimpleButton2"
        Me.SimpleButton2.Size = New System.Drawing.Size(135, 18)
        Me.SimpleButton2.TabIndex = 281
        Me.SimpleButton2.Text = "Borrar Visita"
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
        Me.SimpleButton5.Location = New System.Drawing.Point(570, 584)
        Me.SimpleButton5.Name = "SimpleButton5"
        Me.SimpleButton5.Size = New System.Drawing.Size(180, 18)
        Me.SimpleButton5.TabIndex = 282
        Me.SimpleButton5.Text = "Refrescar Lista de Documentos"
        '
        'Ficha_Visita
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(779, 626)
        Me.Controls.Add(Me.SimpleButton5)
        Me.Controls.Add(Me.SimpleButton2)
        Me.Controls.Add(Me.TextBox_Rename_Docu)
        Me.Controls.Add(Me.Button_AsociarCliente02)
        Me.Controls.Add(Me.Button_AsociarInmueble02)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.ComboBox_HoraVisita)
        Me.Controls.Add(Me.ComboBox_HoraPrevista)
        Me.Controls.Add(Me.PictureBox4)
        Me.Controls.Add(Me.Button_EliminarDocumento)
        Me.Controls.Add(Me.Label_Informacion)
        Me.Controls.Add(Me.ProgressBarControl1)
        Me.Controls.Add(Me.Button__EscanearDocumento)
        Me.Controls.Add(Me.Button_ModificarNombreDocumento)
        Me.Controls.Add(Me.Button_AñadirNuevosDocumentos)
        Me.Controls.Add(Me.Button_DescargarTodosDocumentos)
        Me.Controls.Add(Me.Button_AbrirDocumento)
        Me.Controls.Add(Me.ListView1)
        Me.Controls.Add(Me.XtraTabControl1)
        Me.Controls.Add(Me.SimpleButton6)
        Me.Controls.Add(Me.CheckedListBox_SituacionVisita)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.SimpleButton3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.CheckedListBox_LeGustoSINO)
        Me.Controls.Add(Me.CheckedListBox_InteresadoSINO)
        Me.Controls.Add(Me.Date_FechaVisita)
        Me.Controls.Add(Me.Date_FechaPrevista)
        Me.Controls.Add(Me.Label54)
        Me.Controls.Add(Me.Label53)
        Me.Controls.Add(Me.Picture_logoLamb)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Picture_LogoCliente)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Ficha_Visita"
        Me.Text = "Ficha Visita"
        CType(Me.Picture_logoLamb, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Picture_LogoCliente, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckedListBox_LeGustoSINO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckedListBox_InteresadoSINO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Date_FechaVisita.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Date_FechaVisita.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Date_FechaPrevista.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Date_FechaPrevista.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckedListBox_SituacionVisita, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.XtraTabPage5.ResumeLayout(False)
        CType(Me.CheckEdit3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Operaciones01.ResumeLayout(False)
        Me.XtraTabPage2.ResumeLayout(False)
        Me.XtraTabPage2.PerformLayout()
        Me.XtraTabPage3.ResumeLayout(False)
        Me.XtraTabPage3.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProgressBarControl1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ComboBox_HoraPrevista.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ComboBox_HoraVisita.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
