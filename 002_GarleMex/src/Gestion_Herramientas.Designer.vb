<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Gestion_Herramientas
    Inherits System.Windows.Forms.Form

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

    Private components As System.ComponentModel.IContainer

    ' The tools' tabs: the e-mail account, the contract types, the agency's document templates,
    ' the property types, and the zones and client groups; above them the agency's data, the
    ' mortgage calculator and the alerts of the day.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.Label_Titulo = New System.Windows.Forms.Label()
        Me.Button_DatosInmobiliaria = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton5 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton6 = New DevExpress.XtraEditors.SimpleButton()
        Me.ProgressBarControl1 = New DevExpress.XtraEditors.ProgressBarControl()
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TextBox_EMail_Dominio = New System.Windows.Forms.TextBox()
        Me.TextBox_EMail_Cuenta = New System.Windows.Forms.TextBox()
        Me.TextBox_EMail_Usuario = New System.Windows.Forms.TextBox()
        Me.TextBox_EMail_Clave = New System.Windows.Forms.TextBox()
        Me.Button_GuardarEMail = New DevExpress.XtraEditors.SimpleButton()
        Me.XtraTabPage4 = New DevExpress.XtraTab.XtraTabPage()
        Me.ListView_TiposContratos = New System.Windows.Forms.ListView()
        Me.ColumnHeader1 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader2 = New System.Windows.Forms.ColumnHeader()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton()
        Me.ProgressBar_SubeFichero = New DevExpress.XtraEditors.ProgressBarControl()
        Me.XtraTabPage5 = New DevExpress.XtraTab.XtraTabPage()
        Me.ListView_ModelosDocumentosInmobiliaria = New System.Windows.Forms.ListView()
        Me.ColumnHeader3 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader4 = New System.Windows.Forms.ColumnHeader()
        Me.Button_AñadirNuevosDocumentos = New DevExpress.XtraEditors.SimpleButton()
        Me.Button_AbrirDocumento = New DevExpress.XtraEditors.SimpleButton()
        Me.Button_ModificarNombreDocumento = New DevExpress.XtraEditors.SimpleButton()
        Me.Button_EliminarDocumento = New DevExpress.XtraEditors.SimpleButton()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.OpenFileDialog2 = New System.Windows.Forms.OpenFileDialog()
        Me.Timer_OpenFile2 = New System.Windows.Forms.Timer(Me.components)
        Me.XtraTabPage6 = New DevExpress.XtraTab.XtraTabPage()
        Me.GridControl_Lista_Tipos_de_Inmuebles = New DevExpress.XtraGrid.GridControl()
        Me.GridView3 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.DelSistema = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.NombredelTipoInmueble = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.Abreviatura = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.Visible = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ExplicacionTipoInmueble = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.FechaCreacion = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.UsuarioCrea = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.NumTipoInmueble = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemComboBox3 = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox()
        Me.SimpleButton3 = New DevExpress.XtraEditors.SimpleButton()
        Me.Button_BorrarTipoInmueble = New DevExpress.XtraEditors.SimpleButton()
        Me.CheckEdit1 = New DevExpress.XtraEditors.CheckEdit()
        Me.XtraTabPage7 = New DevExpress.XtraTab.XtraTabPage()
        Me.GridControl_Zonas = New DevExpress.XtraGrid.GridControl()
        Me.GridView4 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn11 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn19 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridControl_GruposClientes = New DevExpress.XtraGrid.GridControl()
        Me.GridView5 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.Grupo_Cliente = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.Grupo_Cliente_Visible = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemComboBox5 = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox()
        Me.Button_NuevaZona = New DevExpress.XtraEditors.SimpleButton()
        Me.Button_NuevoGrupo = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl_Lista_Tipos_de_Inmuebles, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl_Zonas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl_GruposClientes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Cabecera
        '
        Me.PictureBox4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox4.Location = New System.Drawing.Point(12, 12)
        Me.PictureBox4.Size = New System.Drawing.Size(120, 61)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Label_Titulo.Font = New System.Drawing.Font("Arial", 22.0!, System.Drawing.FontStyle.Bold)
        Me.Label_Titulo.Location = New System.Drawing.Point(150, 12)
        Me.Label_Titulo.Size = New System.Drawing.Size(420, 50)
        Me.Label_Titulo.Text = "Herramientas"
        Me.Label_Titulo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Button_DatosInmobiliaria.Location = New System.Drawing.Point(590, 12)
        Me.Button_DatosInmobiliaria.Size = New System.Drawing.Size(200, 22)
        Me.Button_DatosInmobiliaria.Text = "Datos de la Inmobiliaria"
        Me.SimpleButton5.Location = New System.Drawing.Point(590, 38)
        Me.SimpleButton5.Size = New System.Drawing.Size(200, 22)
        Me.SimpleButton5.Text = "Cálculo de Hipoteca"
        Me.SimpleButton6.Location = New System.Drawing.Point(590, 64)
        Me.SimpleButton6.Size = New System.Drawing.Size(200, 22)
        Me.SimpleButton6.Text = "Avisos del Día"
        Me.ProgressBarControl1.Location = New System.Drawing.Point(150, 66)
        Me.ProgressBarControl1.Size = New System.Drawing.Size(420, 14)
        Me.ProgressBarControl1.Visible = False
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.Location = New System.Drawing.Point(12, 95)
        Me.XtraTabControl1.Size = New System.Drawing.Size(780, 440)
        Me.XtraTabControl1.TabPages.AddRange(New System.Windows.Forms.TabPage() {Me.XtraTabPage1, Me.XtraTabPage4, Me.XtraTabPage5, Me.XtraTabPage6, Me.XtraTabPage7})
        '
        'XtraTabPage1: la cuenta de correo del usuario
        '
        Me.XtraTabPage1.Text = "Correo Electrónico"
        Me.XtraTabPage1.Controls.AddRange(New System.Windows.Forms.Control() {Me.RadioButton1, Me.RadioButton2, Me.Label1, Me.Label2, Me.Label3, Me.Label4, Me.TextBox_EMail_Dominio, Me.TextBox_EMail_Cuenta, Me.TextBox_EMail_Usuario, Me.TextBox_EMail_Clave, Me.Button_GuardarEMail})
        Me.RadioButton1.Location = New System.Drawing.Point(20, 20)
        Me.RadioButton1.Size = New System.Drawing.Size(500, 20)
        Me.RadioButton1.Text = "Enviar los correos con el programa de correo del equipo"
        Me.RadioButton2.Location = New System.Drawing.Point(20, 45)
        Me.RadioButton2.Size = New System.Drawing.Size(500, 20)
        Me.RadioButton2.Text = "Enviar los correos con esta cuenta :"
        Me.Label1.Location = New System.Drawing.Point(40, 78)
        Me.Label1.Size = New System.Drawing.Size(150, 20)
        Me.Label1.Text = "Servidor de correo (SMTP) :"
        Me.Label2.Location = New System.Drawing.Point(40, 106)
        Me.Label2.Size = New System.Drawing.Size(150, 20)
        Me.Label2.Text = "Cuenta de correo :"
        Me.Label3.Location = New System.Drawing.Point(40, 134)
        Me.Label3.Size = New System.Drawing.Size(150, 20)
        Me.Label3.Text = "Usuario :"
        Me.Label4.Location = New System.Drawing.Point(40, 162)
        Me.Label4.Size = New System.Drawing.Size(150, 20)
        Me.Label4.Text = "Contraseña :"
        Me.TextBox_EMail_Dominio.Location = New System.Drawing.Point(200, 75)
        Me.TextBox_EMail_Dominio.MaxLength = 50
        Me.TextBox_EMail_Dominio.Size = New System.Drawing.Size(300, 20)
        Me.TextBox_EMail_Cuenta.Location = New System.Drawing.Point(200, 103)
        Me.TextBox_EMail_Cuenta.MaxLength = 50
        Me.TextBox_EMail_Cuenta.Size = New System.Drawing.Size(300, 20)
        Me.TextBox_EMail_Usuario.Location = New System.Drawing.Point(200, 131)
        Me.TextBox_EMail_Usuario.MaxLength = 50
        Me.TextBox_EMail_Usuario.Size = New System.Drawing.Size(300, 20)
        Me.TextBox_EMail_Clave.Location = New System.Drawing.Point(200, 159)
        Me.TextBox_EMail_Clave.MaxLength = 48
        Me.TextBox_EMail_Clave.Size = New System.Drawing.Size(300, 20)
        Me.TextBox_EMail_Clave.UseSystemPasswordChar = True
        Me.Button_GuardarEMail.Location = New System.Drawing.Point(200, 195)
        Me.Button_GuardarEMail.Size = New System.Drawing.Size(200, 23)
        Me.Button_GuardarEMail.Text = "Guardar la Configuración"
        '
        'XtraTabPage4: los tipos de contratos del servidor
        '
        Me.XtraTabPage4.Text = "Tipos de Contratos"
        Me.XtraTabPage4.Controls.AddRange(New System.Windows.Forms.Control() {Me.ListView_TiposContratos, Me.SimpleButton2, Me.ProgressBar_SubeFichero})
        Me.ListView_TiposContratos.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2})
        Me.ListView_TiposContratos.FullRowSelect = True
        Me.ListView_TiposContratos.HideSelection = False
        Me.ListView_TiposContratos.Location = New System.Drawing.Point(10, 10)
        Me.ListView_TiposContratos.MultiSelect = False
        Me.ListView_TiposContratos.Size = New System.Drawing.Size(500, 380)
        Me.ListView_TiposContratos.SmallImageList = Me.ImageList1
        Me.ListView_TiposContratos.View = System.Windows.Forms.View.Details
        Me.ColumnHeader1.Width = 30
        Me.ColumnHeader2.Text = "Tipos de Contratos"
        Me.ColumnHeader2.Width = 440
        Me.ImageList1.ColorDepth = System.Windows.Forms.ColorDepth.Depth24Bit
        Me.ImageList1.ImageSize = New System.Drawing.Size(16, 16)
        Me.SimpleButton2.Location = New System.Drawing.Point(520, 10)
        Me.SimpleButton2.Size = New System.Drawing.Size(240, 40)
        Me.SimpleButton2.Text = "Añadir a los Documentos de la Inmobiliaria"
        Me.ProgressBar_SubeFichero.Location = New System.Drawing.Point(520, 56)
        Me.ProgressBar_SubeFichero.Size = New System.Drawing.Size(240, 14)
        Me.ProgressBar_SubeFichero.Visible = False
        '
        'XtraTabPage5: los documentos (plantillas) de la inmobiliaria
        '
        Me.XtraTabPage5.Text = "Documentos de la Inmobiliaria"
        Me.XtraTabPage5.Controls.AddRange(New System.Windows.Forms.Control() {Me.TextBox1, Me.ListView_ModelosDocumentosInmobiliaria, Me.Button_AñadirNuevosDocumentos, Me.Button_AbrirDocumento, Me.Button_ModificarNombreDocumento, Me.Button_EliminarDocumento})
        Me.ListView_ModelosDocumentosInmobiliaria.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader3, Me.ColumnHeader4})
        Me.ListView_ModelosDocumentosInmobiliaria.FullRowSelect = True
        Me.ListView_ModelosDocumentosInmobiliaria.HideSelection = False
        Me.ListView_ModelosDocumentosInmobiliaria.Location = New System.Drawing.Point(10, 10)
        Me.ListView_ModelosDocumentosInmobiliaria.MultiSelect = False
        Me.ListView_ModelosDocumentosInmobiliaria.Size = New System.Drawing.Size(500, 380)
        Me.ListView_ModelosDocumentosInmobiliaria.SmallImageList = Me.ImageList1
        Me.ListView_ModelosDocumentosInmobiliaria.View = System.Windows.Forms.View.Details
        Me.ColumnHeader3.Width = 30
        Me.ColumnHeader4.Text = "Documentos de la Inmobiliaria"
        Me.ColumnHeader4.Width = 440
        Me.TextBox1.Location = New System.Drawing.Point(40, 30)
        Me.TextBox1.Size = New System.Drawing.Size(440, 20)
        Me.TextBox1.Visible = False
        Me.Button_AñadirNuevosDocumentos.Location = New System.Drawing.Point(520, 10)
        Me.Button_AñadirNuevosDocumentos.Size = New System.Drawing.Size(240, 25)
        Me.Button_AñadirNuevosDocumentos.Text = "Añadir Nuevos Documentos"
        Me.Button_AbrirDocumento.Location = New System.Drawing.Point(520, 40)
        Me.Button_AbrirDocumento.Size = New System.Drawing.Size(240, 25)
        Me.Button_AbrirDocumento.Text = "Abrir Documento"
        Me.Button_ModificarNombreDocumento.Location = New System.Drawing.Point(520, 70)
        Me.Button_ModificarNombreDocumento.Size = New System.Drawing.Size(240, 25)
        Me.Button_ModificarNombreDocumento.Text = "Modificar el Nombre del Documento"
        Me.Button_EliminarDocumento.Location = New System.Drawing.Point(520, 100)
        Me.Button_EliminarDocumento.Size = New System.Drawing.Size(240, 25)
        Me.Button_EliminarDocumento.Text = "Eliminar Documento"
        Me.OpenFileDialog2.Multiselect = True
        Me.OpenFileDialog2.Title = "Documentos de la Inmobiliaria"
        Me.Timer_OpenFile2.Interval = 100
        '
        'XtraTabPage6: los tipos de inmuebles
        '
        Me.XtraTabPage6.Text = "Tipos de Inmuebles"
        Me.XtraTabPage6.Controls.AddRange(New System.Windows.Forms.Control() {Me.GridControl_Lista_Tipos_de_Inmuebles, Me.SimpleButton3, Me.Button_BorrarTipoInmueble, Me.CheckEdit1})
        Me.GridControl_Lista_Tipos_de_Inmuebles.Location = New System.Drawing.Point(10, 10)
        Me.GridControl_Lista_Tipos_de_Inmuebles.MainView = Me.GridView3
        Me.GridControl_Lista_Tipos_de_Inmuebles.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemComboBox3})
        Me.GridControl_Lista_Tipos_de_Inmuebles.Size = New System.Drawing.Size(750, 340)
        Me.GridControl_Lista_Tipos_de_Inmuebles.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView3})
        Me.GridView3.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.DelSistema, Me.NombredelTipoInmueble, Me.Abreviatura, Me.Visible, Me.ExplicacionTipoInmueble, Me.FechaCreacion, Me.UsuarioCrea, Me.NumTipoInmueble})
        Me.GridView3.GridControl = Me.GridControl_Lista_Tipos_de_Inmuebles
        Me.DelSistema.Caption = "Del Sistema"
        Me.DelSistema.FieldName = "DE_SISTEMA"
        Me.DelSistema.VisibleIndex = 0
        Me.DelSistema.Width = 70
        Me.NombredelTipoInmueble.Caption = "Tipo de Inmueble"
        Me.NombredelTipoInmueble.FieldName = "Tipo_Inmueble"
        Me.NombredelTipoInmueble.VisibleIndex = 1
        Me.NombredelTipoInmueble.Width = 160
        Me.Abreviatura.Caption = "Abreviatura"
        Me.Abreviatura.FieldName = "Abreviatura"
        Me.Abreviatura.VisibleIndex = 2
        Me.Abreviatura.Width = 70
        Me.Visible.Caption = "Visible"
        Me.Visible.FieldName = "Visible"
        Me.Visible.VisibleIndex = 3
        Me.Visible.Width = 50
        Me.ExplicacionTipoInmueble.Caption = "Explicación"
        Me.ExplicacionTipoInmueble.FieldName = "Explicacion"
        Me.ExplicacionTipoInmueble.VisibleIndex = 4
        Me.ExplicacionTipoInmueble.Width = 170
        Me.FechaCreacion.Caption = "Fecha de Creación"
        Me.FechaCreacion.FieldName = "Fecha_Creacion"
        Me.FechaCreacion.VisibleIndex = 5
        Me.FechaCreacion.Width = 110
        Me.UsuarioCrea.Caption = "Creado por"
        Me.UsuarioCrea.FieldName = "Usuario_Crea"
        Me.UsuarioCrea.VisibleIndex = 6
        Me.UsuarioCrea.Width = 90
        Me.NumTipoInmueble.FieldName = "Num"
        Me.NumTipoInmueble.Visible = False
        Me.RepositoryItemComboBox3.Items.AddRange(New Object() {"SI", "NO"})
        Me.SimpleButton3.Location = New System.Drawing.Point(10, 360)
        Me.SimpleButton3.Size = New System.Drawing.Size(200, 25)
        Me.SimpleButton3.Text = "Añadir Tipo de Inmueble"
        Me.CheckEdit1.Checked = True
        Me.CheckEdit1.Location = New System.Drawing.Point(220, 362)
        Me.CheckEdit1.Properties.Caption = "Visible en las listas"
        Me.CheckEdit1.Size = New System.Drawing.Size(180, 20)
        Me.Button_BorrarTipoInmueble.Location = New System.Drawing.Point(560, 360)
        Me.Button_BorrarTipoInmueble.Size = New System.Drawing.Size(200, 25)
        Me.Button_BorrarTipoInmueble.Text = "Borrar Tipo de Inmueble"
        '
        'XtraTabPage7: las zonas y los grupos de clientes
        '
        Me.XtraTabPage7.Text = "Zonas y Grupos de Clientes"
        Me.XtraTabPage7.Controls.AddRange(New System.Windows.Forms.Control() {Me.GridControl_Zonas, Me.GridControl_GruposClientes, Me.Button_NuevaZona, Me.Button_NuevoGrupo})
        Me.GridControl_Zonas.Location = New System.Drawing.Point(10, 10)
        Me.GridControl_Zonas.MainView = Me.GridView4
        Me.GridControl_Zonas.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemComboBox5})
        Me.GridControl_Zonas.Size = New System.Drawing.Size(370, 340)
        Me.GridControl_Zonas.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView4})
        Me.GridView4.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn11, Me.GridColumn19})
        Me.GridView4.GridControl = Me.GridControl_Zonas
        Me.GridColumn11.Caption = "Zonas"
        Me.GridColumn11.FieldName = "Zonas"
        Me.GridColumn11.VisibleIndex = 0
        Me.GridColumn11.Width = 260
        Me.GridColumn19.Caption = "Visible"
        Me.GridColumn19.FieldName = "Zonas_Visible"
        Me.GridColumn19.VisibleIndex = 1
        Me.GridColumn19.Width = 70
        Me.GridControl_GruposClientes.Location = New System.Drawing.Point(390, 10)
        Me.GridControl_GruposClientes.MainView = Me.GridView5
        Me.GridControl_GruposClientes.Size = New System.Drawing.Size(370, 340)
        Me.GridControl_GruposClientes.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView5})
        Me.GridView5.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.Grupo_Cliente, Me.Grupo_Cliente_Visible})
        Me.GridView5.GridControl = Me.GridControl_GruposClientes
        Me.Grupo_Cliente.Caption = "Grupos de Clientes"
        Me.Grupo_Cliente.FieldName = "Grupos_Clientes"
        Me.Grupo_Cliente.VisibleIndex = 0
        Me.Grupo_Cliente.Width = 260
        Me.Grupo_Cliente_Visible.Caption = "Visible"
        Me.Grupo_Cliente_Visible.FieldName = "Grupos_Clientes_Visible"
        Me.Grupo_Cliente_Visible.VisibleIndex = 1
        Me.Grupo_Cliente_Visible.Width = 70
        Me.RepositoryItemComboBox5.Items.AddRange(New Object() {"SI", "NO"})
        Me.Button_NuevaZona.Location = New System.Drawing.Point(10, 360)
        Me.Button_NuevaZona.Size = New System.Drawing.Size(200, 25)
        Me.Button_NuevaZona.Text = "Nueva Zona"
        Me.Button_NuevoGrupo.Location = New System.Drawing.Point(390, 360)
        Me.Button_NuevoGrupo.Size = New System.Drawing.Size(200, 25)
        Me.Button_NuevoGrupo.Text = "Nuevo Grupo de Clientes"
        '
        'Gestion_Herramientas
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(804, 547)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.PictureBox4, Me.Label_Titulo, Me.Button_DatosInmobiliaria, Me.SimpleButton5, Me.SimpleButton6, Me.ProgressBarControl1, Me.XtraTabControl1})
        Me.Name = "Gestion_Herramientas"
        Me.Text = "Herramientas"
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl_Lista_Tipos_de_Inmuebles, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl_Zonas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl_GruposClientes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents GridColumn11 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn19 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents ProgressBarControl1 As DevExpress.XtraEditors.ProgressBarControl
    Friend WithEvents XtraTabPage4 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents ListView_TiposContratos As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents SimpleButton2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents ProgressBar_SubeFichero As DevExpress.XtraEditors.ProgressBarControl
    Friend WithEvents XtraTabPage5 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents ListView_ModelosDocumentosInmobiliaria As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader4 As System.Windows.Forms.ColumnHeader
    Friend WithEvents Button_EliminarDocumento As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Button_ModificarNombreDocumento As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Button_AñadirNuevosDocumentos As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Button_AbrirDocumento As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents OpenFileDialog2 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Timer_OpenFile2 As System.Windows.Forms.Timer
    Friend WithEvents XtraTabPage6 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents GridControl_Lista_Tipos_de_Inmuebles As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView3 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents DelSistema As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents NombredelTipoInmueble As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents Visible As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ExplicacionTipoInmueble As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents FechaCreacion As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents UsuarioCrea As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents NumTipoInmueble As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents SimpleButton3 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents RepositoryItemComboBox3 As DevExpress.XtraEditors.Repository.RepositoryItemComboBox
    Friend WithEvents Button_BorrarTipoInmueble As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Abreviatura As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents CheckEdit1 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents XtraTabPage7 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents GridControl_GruposClientes As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView5 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents Grupo_Cliente As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents Grupo_Cliente_Visible As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemComboBox5 As DevExpress.XtraEditors.Repository.RepositoryItemComboBox
    Friend WithEvents GridControl_Zonas As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView4 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents SimpleButton5 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton6 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Label_Titulo As System.Windows.Forms.Label
    Friend WithEvents Button_DatosInmobiliaria As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents XtraTabControl1 As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents XtraTabPage1 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TextBox_EMail_Dominio As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_EMail_Cuenta As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_EMail_Usuario As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_EMail_Clave As System.Windows.Forms.TextBox
    Friend WithEvents Button_GuardarEMail As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Button_NuevaZona As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Button_NuevoGrupo As DevExpress.XtraEditors.SimpleButton
End Class
