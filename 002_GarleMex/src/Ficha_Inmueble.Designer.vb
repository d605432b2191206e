Partial Class Ficha_Inmueble
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Ficha_Inmueble))
        Me.Timer_propietarioExistente = New System.Windows.Forms.Timer(Me.components)
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.Timer_OpenFile = New System.Windows.Forms.Timer(Me.components)
        Me.Timer_ListaFotos = New System.Windows.Forms.Timer(Me.components)
        Me.OpenFileDialog2 = New System.Windows.Forms.OpenFileDialog()
        Me.Timer_OpenFile2 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer5 = New System.Windows.Forms.Timer(Me.components)
        Me.OpenFileDialog3 = New System.Windows.Forms.OpenFileDialog()
        Me.Timer_OpenFile3 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer5_Video = New System.Windows.Forms.Timer(Me.components)
        Me.Timer_Map_Web = New System.Windows.Forms.Timer(Me.components)
        Me.ToolTipController1 = New DevExpress.Utils.ToolTipController(Me.components)
        Me.PictureBox20 = New System.Windows.Forms.PictureBox()
        Me.Picture_AVISO = New System.Windows.Forms.PictureBox()
        Me.Panel_Ventas = New System.Windows.Forms.Panel()
        Me.TextBox_Venta_ImporteVenta = New System.Windows.Forms.TextBox()
        Me.Button_DeshacerVenta = New DevExpress.XtraEditors.SimpleButton()
        Me.Button_Reservar_Venta = New DevExpress.XtraEditors.SimpleButton()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.Button_IgualarImportes = New DevExpress.XtraEditors.SimpleButton()
        Me.Label_IgualarImportes = New System.Windows.Forms.Label()
        Me.TextBox_PagosAnuales_Hipoteca = New System.Windows.Forms.TextBox()
        Me.TextBox_NumeroAños_Hipoteca = New System.Windows.Forms.TextBox()
        Me.TextBox_InteresAnual_Hipoteca = New System.Windows.Forms.TextBox()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.TextBox_Venta_CuotaHipoteca = New System.Windows.Forms.TextBox()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.TextBox_Venta_SumaImportesMasIVA = New System.Windows.Forms.TextBox()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.TextBox_Venta_IVA = New System.Windows.Forms.TextBox()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.TextBox_Venta_PorcentajeIVA = New System.Windows.Forms.TextBox()
        Me.SimpleButton4 = New DevExpress.XtraEditors.SimpleButton()
        Me.TextBox_Venta_SumaImportes = New System.Windows.Forms.TextBox()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.PictureBox18 = New System.Windows.Forms.PictureBox()
        Me.TextBox_Venta_Hipoteca = New System.Windows.Forms.TextBox()
        Me.TextBox_Venta_EfectosImporte = New System.Windows.Forms.TextBox()
        Me.TextBox_Venta_ImporteAlContrato = New System.Windows.Forms.TextBox()
        Me.TextBox_Venta_Reserva = New System.Windows.Forms.TextBox()
        Me.PictureBox17 = New System.Windows.Forms.PictureBox()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.PictureBox13 = New System.Windows.Forms.PictureBox()
        Me.PictureBox14 = New System.Windows.Forms.PictureBox()
        Me.TextBox_Venta_CuotasEfectos = New System.Windows.Forms.TextBox()
        Me.Date_Venta_EfectosAL = New DevExpress.XtraEditors.DateEdit()
        Me.Date_Venta_EfectosDEL = New DevExpress.XtraEditors.DateEdit()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.TextBox_Venta_Efectos = New System.Windows.Forms.TextBox()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.PictureBox12 = New System.Windows.Forms.PictureBox()
        Me.PictureBox11 = New System.Windows.Forms.PictureBox()
        Me.TextBox_Venta_CuotasAlContrato = New System.Windows.Forms.TextBox()
        Me.Date_Venta_AlContratoAL = New DevExpress.XtraEditors.DateEdit()
        Me.Date_Venta_AlContratoDEL = New DevExpress.XtraEditors.DateEdit()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.TextBox_Venta_AlContrato = New System.Windows.Forms.TextBox()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.Button_NuevoComprador = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton5 = New DevExpress.XtraEditors.SimpleButton()
        Me.ListView_Lista_Compradores = New System.Windows.Forms.ListView()
        Me.nombre = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.Referencia = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.Button_establecerIntervinientesVenta = New DevExpress.XtraEditors.SimpleButton()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.TextBox_PorcenComisionVenta = New System.Windows.Forms.TextBox()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.TextBox_ComisionVenta = New System.Windows.Forms.TextBox()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.TabPage7 = New System.Windows.Forms.TabPage()
        Me.ComboBox_PropietariosVent = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.SimpleButton13 = New DevExpress.XtraEditors.SimpleButton()
        Me.ListView_ModelosDocumentosInmobiliaria = New System.Windows.Forms.ListView()
        Me.ColumnHeader11 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader12 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ImageList2 = New System.Windows.Forms.ImageList(Me.components)
        Me.ComboBox_Compradores = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.ButtonRealizarVenta = New DevExpress.XtraEditors.SimpleButton()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Date_Venta_FechaVenta = New DevExpress.XtraEditors.DateEdit()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Panel_Alquiler = New System.Windows.Forms.Panel()
        Me.Button_Reservar_Alquiler = New DevExpress.XtraEditors.SimpleButton()
        Me.Button_Deshacer_Alquiler = New DevExpress.XtraEditors.SimpleButton()
        Me.Button_Realizar_Alquiler = New DevExpress.XtraEditors.SimpleButton()
        Me.TabAlquiler = New System.Windows.Forms.TabControl()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.TextBox_Alquiler_TotalRecibo = New System.Windows.Forms.TextBox()
        Me.TextBox_ReservaAlquiler = New System.Windows.Forms.TextBox()
        Me.PictureBox19 = New System.Windows.Forms.PictureBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Date_Alquiler_FechaAL = New DevExpress.XtraEditors.DateEdit()
        Me.Date_Alquiler_FechaDEL = New DevExpress.XtraEditors.DateEdit()
        Me.Date_Alquiler_FechaContrato = New DevExpress.XtraEditors.DateEdit()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.TextBox_Alquiler_InterComunidad = New System.Windows.Forms.TextBox()
        Me.ComboBox_Alquiler_FormaCobro = New System.Windows.Forms.ComboBox()
        Me.ComboBox_Alquiler_FormaPago = New System.Windows.Forms.ComboBox()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.PictureBox10 = New System.Windows.Forms.PictureBox()
        Me.TextBox_Alquiler_Comunidad = New System.Windows.Forms.TextBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.TextBox_Alquiler_ImporteNeto = New System.Windows.Forms.TextBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.Button_NuevoInquilino = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton3 = New DevExpress.XtraEditors.SimpleButton()
        Me.Button_establecer_Arrendatarios = New DevExpress.XtraEditors.SimpleButton()
        Me.ListView_Lista_Arrendatarios = New System.Windows.Forms.ListView()
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader2 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.TextBox_PorcentComisionAlquiler = New System.Windows.Forms.TextBox()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.TextBox_ComisionAlquiler = New System.Windows.Forms.TextBox()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.TabPage8 = New System.Windows.Forms.TabPage()
        Me.ComboBox_PropietariosAlq = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.SimpleButton14 = New DevExpress.XtraEditors.SimpleButton()
        Me.ListView_ModelosDocumentosInmobiliariaAlq = New System.Windows.Forms.ListView()
        Me.ColumnHeader13 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader14 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ComboBox_Inquilinos = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Panel_Videos = New System.Windows.Forms.Panel()
        Me.TextBox_Rename = New System.Windows.Forms.TextBox()
        Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton()
        Me.ListView2_Video = New System.Windows.Forms.ListView()
        Me.ColumnHeader6 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader7 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.Label_Video = New DevExpress.XtraEditors.LabelControl()
        Me.ProgressBarControl2 = New DevExpress.XtraEditors.ProgressBarControl()
        Me.SimpleButton6 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton7 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton8 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton9 = New DevExpress.XtraEditors.SimpleButton()
        Me.ListView1_Video = New System.Windows.Forms.ListView()
        Me.ColumnHeader8 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader9 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader10 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.Panel_Documentos = New System.Windows.Forms.Panel()
        Me.TextBox_Rename_Docu = New System.Windows.Forms.TextBox()
        Me.ListView2 = New System.Windows.Forms.ListView()
        Me.Fecha01 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.Documento01 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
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
        Me.Panel_Caracteristicas = New System.Windows.Forms.Panel()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.TextBox_ConsumoEnergia = New System.Windows.Forms.TextBox()
        Me.TextBox_EmisionesCO2 = New System.Windows.Forms.TextBox()
        Me.RadioButton_Calificacion_G = New System.Windows.Forms.RadioButton()
        Me.RadioButton_Calificacion_F = New System.Windows.Forms.RadioButton()
        Me.RadioButton_Calificacion_E = New System.Windows.Forms.RadioButton()
        Me.RadioButton_Calificacion_D = New System.Windows.Forms.RadioButton()
        Me.RadioButton_Calificacion_C = New System.Windows.Forms.RadioButton()
        Me.RadioButton_Calificacion_B = New System.Windows.Forms.RadioButton()
        Me.RadioButton_Calificacion_A = New System.Windows.Forms.RadioButton()
        Me.CheckBox_Caracteristicas_PisoNuevo = New System.Windows.Forms.CheckBox()
        Me.CheckBox_Caracteristicas_CocinaAmueblada = New System.Windows.Forms.CheckBox()
        Me.TextBox_Caracteristicas_NumGarages = New System.Windows.Forms.TextBox()
        Me.TextBox_Caracteristicas_NumAseos = New System.Windows.Forms.TextBox()
        Me.CheckBox_Caracteristicas_PisoAmueblado = New System.Windows.Forms.CheckBox()
        Me.TextBox_Caracteristicas_NumBaños = New System.Windows.Forms.TextBox()
        Me.TextBox_Caracteristicas_NumAscensores = New System.Windows.Forms.TextBox()
        Me.TextBox_Caracteristicas_NumTrasteros = New System.Windows.Forms.TextBox()
        Me.TextBox_Caracteristicas_NumDormitorios = New System.Windows.Forms.TextBox()
        Me.TextBox_Caracteristicas_MetrosConstruidos = New System.Windows.Forms.TextBox()
        Me.TextBox_Caracteristicas_MetrosUtiles = New System.Windows.Forms.TextBox()
        Me.TextBox_Caracteristicas_MetrosTotales = New System.Windows.Forms.TextBox()
        Me.TextBox_Caracteristicas_AñoConstruccion = New System.Windows.Forms.TextBox()
        Me.Label_Car_NumAseos = New System.Windows.Forms.Label()
        Me.Label_Car_NumGarajes = New System.Windows.Forms.Label()
        Me.Label_Car_NumBañ = New System.Windows.Forms.Label()
        Me.Label_Car_NumAsce = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Panel_Instalaciones = New System.Windows.Forms.Panel()
        Me.CheckBox_Instalaciones_FibraOptica = New System.Windows.Forms.CheckBox()
        Me.CheckBox_Instalaciones_Internet = New System.Windows.Forms.CheckBox()
        Me.CheckBox_Instalaciones_Telefono = New System.Windows.Forms.CheckBox()
        Me.CheckBox_Instalaciones_Electricidad = New System.Windows.Forms.CheckBox()
        Me.CheckBox_Instalaciones_Gas = New System.Windows.Forms.CheckBox()
        Me.TextBox_Instalaciones_OtrasInstalaciones = New System.Windows.Forms.TextBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Panel_Fotos = New System.Windows.Forms.Panel()
        Me.PictureBox16 = New System.Windows.Forms.PictureBox()
        Me.PictureBox0 = New System.Windows.Forms.PictureBox()
        Me.Label_Pagina10 = New System.Windows.Forms.Label()
        Me.Label_Pagina9 = New System.Windows.Forms.Label()
        Me.Label_Pagina8 = New System.Windows.Forms.Label()
        Me.Label_Pagina7 = New System.Windows.Forms.Label()
        Me.Label_Pagina6 = New System.Windows.Forms.Label()
        Me.Label_Pagina5 = New System.Windows.Forms.Label()
        Me.Label_Pagina4 = New System.Windows.Forms.Label()
        Me.Label_Pagina3 = New System.Windows.Forms.Label()
        Me.Label_Pagina2 = New System.Windows.Forms.Label()
        Me.Label_Pagina1 = New System.Windows.Forms.Label()
        Me.Label_Pagina0 = New System.Windows.Forms.Label()
        Me.SimpleButton_EscanearFoto = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton_EliminarTodas = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton_DescargarTodas = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton_AbreFoto = New DevExpress.XtraEditors.SimpleButton()
        Me.Label_SubirFoto = New System.Windows.Forms.Label()
        Me.ListView1_Foto = New System.Windows.Forms.ListView()
        Me.FechaOrden = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.Documentos = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.Fecha = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ProgressBar_SubeFoto = New DevExpress.XtraEditors.ProgressBarControl()
        Me.SimpleButton_EliminaFoto = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton_SubirFoto = New DevExpress.XtraEditors.SimpleButton()
        Me.PictureBox9 = New System.Windows.Forms.PictureBox()
        Me.PictureBox8 = New System.Windows.Forms.PictureBox()
        Me.PictureBox7 = New System.Windows.Forms.PictureBox()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Timer_Arrendatarios = New System.Windows.Forms.Timer(Me.components)
        Me.Timer_Compradores = New System.Windows.Forms.Timer(Me.components)
        Me.Panel_Visitas = New System.Windows.Forms.Panel()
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
        Me.Timer_CompradorNuevo = New System.Windows.Forms.Timer(Me.components)
        Me.Timer_InquilinoNuevo = New System.Windows.Forms.Timer(Me.components)
        Me.Panel_Situacion = New System.Windows.Forms.Panel()
        Me.ComboBox_Zona = New System.Windows.Forms.ComboBox()
        Me.Button_Situacion_Refrescar_Mapa = New DevExpress.XtraEditors.SimpleButton()
        Me.WebBrowser1 = New System.Windows.Forms.WebBrowser()
        Me.TextBox_Situacion_Letra = New System.Windows.Forms.TextBox()
        Me.TextBox_Situacion_Planta = New System.Windows.Forms.TextBox()
        Me.TextBox_Situacion_Portal = New System.Windows.Forms.TextBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.TextBox_Situacion_Provincia = New System.Windows.Forms.TextBox()
        Me.TextBox_Situacion_Localidad = New System.Windows.Forms.TextBox()
        Me.TextBox_Situacion_Numero = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.TextBox_Situacion_Calle = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Panel_Propietarios = New System.Windows.Forms.Panel()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.Button_Quitar_Propietario = New DevExpress.XtraEditors.SimpleButton()
        Me.Button_EditarPropietario = New DevExpress.XtraEditors.SimpleButton()
        Me.ListView_ListaPropietarios = New System.Windows.Forms.ListView()
        Me.Propietario = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.NIF = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.NumReg = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.PictureBox15 = New System.Windows.Forms.PictureBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.TextBox_ReferenciaAutomatica = New System.Windows.Forms.TextBox()
        Me.TextBox_ReferenciaInmobiliaria = New System.Windows.Forms.TextBox()
        Me.CheckEdit1 = New DevExpress.XtraEditors.CheckEdit()
        Me.SimpleButton12 = New DevExpress.XtraEditors.SimpleButton()
        Me.TextBox_ImporteComunidad = New System.Windows.Forms.TextBox()
        Me.TextBox_ImporteVenta = New System.Windows.Forms.TextBox()
        Me.TextBox_ImporteAlquiler = New System.Windows.Forms.TextBox()
        Me.Button_Interesados = New DevExpress.XtraEditors.SimpleButton()
        Me.TextBox_ReferenciaCatastral = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Button_Videos = New DevExpress.XtraEditors.SimpleButton()
        Me.Button_BorrarInmueble = New DevExpress.XtraEditors.SimpleButton()
        Me.Button_GuardarInmueble = New DevExpress.XtraEditors.SimpleButton()
        Me.Button_CerrarInmueble = New DevExpress.XtraEditors.SimpleButton()
        Me.PictureBox_Estado = New System.Windows.Forms.PictureBox()
        Me.ComboBox_situacion_Inmueble = New System.Windows.Forms.ComboBox()
        Me.Date_FechaAlta = New DevExpress.XtraEditors.DateEdit()
        Me.TextBox_TituloExplicacionPublicidad = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.TextBox_ExplicacionPublicidad = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Button_Documentos = New DevExpress.XtraEditors.SimpleButton()
        Me.Button_Propietarios = New DevExpress.XtraEditors.SimpleButton()
        Me.Button_Venta = New DevExpress.XtraEditors.SimpleButton()
        Me.Button_Alquiler = New DevExpress.XtraEditors.SimpleButton()
        Me.Button_Instalaciones = New DevExpress.XtraEditors.SimpleButton()
        Me.Button_Situacion = New DevExpress.XtraEditors.SimpleButton()
        Me.Button_Caracteresticas = New DevExpress.XtraEditors.SimpleButton()
        Me.Button_Fotos = New DevExpress.XtraEditors.SimpleButton()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Combo_TipoInmueble = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.L_ReferenciaInmobiliaria = New System.Windows.Forms.Label()
        Me.Panel_AVISO = New System.Windows.Forms.GroupBox()
        Me.ComboBox_Visita_Hora = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.SimpleButton15 = New DevExpress.XtraEditors.SimpleButton()
        Me.TextBox_Visita_Texto = New System.Windows.Forms.TextBox()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.Date_Visita_Fecha = New DevExpress.XtraEditors.DateEdit()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.Picture_brilaLia = New System.Windows.Forms.PictureBox()
        Me.Picture_LogoCliente = New System.Windows.Forms.PictureBox()
        Me.Timer_EsperandoDocumentoScaneado = New System.Windows.Forms.Timer(Me.components)
        CType(Me.PictureBox20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picture_AVISO, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_Ventas.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.PictureBox18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Date_Venta_EfectosAL.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Date_Venta_EfectosAL.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Date_Venta_EfectosDEL.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Date_Venta_EfectosDEL.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Date_Venta_AlContratoAL.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Date_Venta_AlContratoAL.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Date_Venta_AlContratoDEL.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Date_Venta_AlContratoDEL.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.TabPage7.SuspendLayout()
        CType(Me.ComboBox_PropietariosVent.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ComboBox_Compradores.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Date_Venta_FechaVenta.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Date_Venta_FechaVenta.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_Alquiler.SuspendLayout()
        Me.TabAlquiler.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        CType(Me.PictureBox19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Date_Alquiler_FechaAL.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Date_Alquiler_FechaAL.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Date_Alquiler_FechaDEL.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Date_Alquiler_FechaDEL.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Date_Alquiler_FechaContrato.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Date_Alquiler_FechaContrato.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage4.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        Me.TabPage8.SuspendLayout()
        CType(Me.ComboBox_PropietariosAlq.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ComboBox_Inquilinos.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_Videos.SuspendLayout()
        CType(Me.ProgressBarControl2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_Documentos.SuspendLayout()
        CType(Me.ProgressBarControl1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_Caracteristicas.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel_Instalaciones.SuspendLayout()
        Me.Panel_Fotos.SuspendLayout()
        CType(Me.PictureBox16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProgressBar_SubeFoto.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_Visitas.SuspendLayout()
        CType(Me.GridControl_Lista_Visitas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_Situacion.SuspendLayout()
        Me.Panel_Propietarios.SuspendLayout()
        CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.CheckEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox_Estado, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Date_FechaAlta.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Date_FechaAlta.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_AVISO.SuspendLayout()
        CType(Me.ComboBox_Visita_Hora.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Date_Visita_Fecha.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Date_Visita_Fecha.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picture_brilaLia, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picture_LogoCliente, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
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
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        Me.OpenFileDialog1.Multiselect = True
        '
        'OpenFileDialog2
        '
        Me.OpenFileDialog2.FileName = "OpenFileDialog2"
        '
        'OpenFileDialog3
        '
        Me.OpenFileDialog3.FileName = "OpenFileDialog2"
        '
        'ToolTipController1
        '
        Me.ToolTipController1.AutoPopDelay = 1000
        '
        'PictureBox20
        '
        Me.PictureBox20.Image = CType(resources.GetObject("PictureBox20.Image"), System.Drawing.Image)
        Me.PictureBox20.Location = New System.Drawing.Point(710, 33)
        Me.PictureBox20.Name = "PictureBox20"
        Me.PictureBox20.Size = New System.Drawing.Size(49, 65)
        Me.PictureBox20.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox20.TabIndex = 204
        Me.PictureBox20.TabStop = False
        Me.ToolTipController1.SetTitle(Me.PictureBox20, "Pulse para Abrir las Notas de este Inmueble")
        '
        'Picture_AVISO
        '
        Me.Picture_AVISO.Image = My.Resources.Resources.Avisos
        Me.Picture_AVISO.Location = New System.Drawing.Point(221, 176)
        Me.Picture_AVISO.Name = "Picture_AVISO"
        Me.Picture_AVISO.Size = New System.Drawing.Size(50, 50)
        Me.Picture_AVISO.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Picture_AVISO.TabIndex = 209
        Me.Picture_AVISO.TabStop = False
        Me.ToolTipController1.SetTitle(Me.Picture_AVISO, "Acceso al panel de Aviso de este Inmueble")
        '
        'Panel_Ventas
        '
        Me.Panel_Ventas.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_Ventas.Controls.Add(Me.TextBox_Venta_ImporteVenta)
        Me.Panel_Ventas.Controls.Add(Me.Button_DeshacerVenta)
        Me.Panel_Ventas.Controls.Add(Me.Button_Reservar_Venta)
        Me.Panel_Ventas.Controls.Add(Me.TabControl1)
        Me.Panel_Ventas.Controls.Add(Me.ButtonRealizarVenta)
        Me.Panel_Ventas.Controls.Add(Me.Label50)
        Me.Panel_Ventas.Controls.Add(Me.Date_Venta_FechaVenta)
        Me.Panel_Ventas.Controls.Add(Me.Label38)
        Me.Panel_Ventas.Location = New System.Drawing.Point(821, 194)
        Me.Panel_Ventas.Name = "Panel_Ventas"
        Me.Panel_Ventas.Size = New System.Drawing.Size(575, 391)
        Me.Panel_Ventas.TabIndex = 48
        Me.Panel_Ventas.Visible = False
        '
        'TextBox_Venta_ImporteVenta
        '
        Me.TextBox_Venta_ImporteVenta.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Venta_ImporteVenta.ForeColor = System.Drawing.Color.Blue
        Me.TextBox_Venta_ImporteVenta.Location = New System.Drawing.Point(460, 58)
        Me.TextBox_Venta_ImporteVenta.Name = "TextBox_Venta_ImporteVenta"
        Me.TextBox_Venta_ImporteVenta.Size = New System.Drawing.Size(100, 20)
        Me.TextBox_Venta_ImporteVenta.TabIndex = 103
        Me.TextBox_Venta_ImporteVenta.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Button_DeshacerVenta
        '
        Me.Button_DeshacerVenta.Appearance.BackColor = System.Drawing.Color.White
        Me.Button_DeshacerVenta.Appearance.BackColor2 = System.Drawing.Color.PowderBlue
        Me.Button_DeshacerVenta.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Button_DeshacerVenta.Appearance.ForeColor = System.Drawing.Color.Black
        Me.Button_DeshacerVenta.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.Button_DeshacerVenta.Appearance.Options.UseBackColor = True
        Me.Button_DeshacerVenta.Appearance.Options.UseFont = True
        Me.Button_DeshacerVenta.Appearance.Options.UseForeColor = True
        Me.Button_DeshacerVenta.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.Button_DeshacerVenta.Image = CType(resources.GetObject("Button_DeshacerVenta.Image"), System.Drawing.Image)
        Me.Button_DeshacerVenta.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button_DeshacerVenta.Location = New System.Drawing.Point(382, 4)
        Me.Button_DeshacerVenta.Name = "Button_DeshacerVenta"
        Me.Button_DeshacerVenta.Size = New System.Drawing.Size(178, 46)
        Me.Button_DeshacerVenta.TabIndex = 100
        Me.Button_DeshacerVenta.Text = "Deshacer Venta"
        '
        'Button_Reservar_Venta
        '
        Me.Button_Reservar_Venta.Appearance.BackColor = System.Drawing.Color.White
        Me.Button_Reservar_Venta.Appearance.BackColor2 = System.Drawing.Color.PowderBlue
        Me.Button_Reservar_Venta.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Button_Reservar_Venta.Appearance.ForeColor = System.Drawing.Color.Black
        Me.Button_Reservar_Venta.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.Button_Reservar_Venta.Appearance.Options.UseBackColor = True
        Me.Button_Reservar_Venta.Appearance.Options.UseFont = True
        Me.Button_Reservar_Venta.Appearance.Options.UseForeColor = True
        Me.Button_Reservar_Venta.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.Button_Reservar_Venta.Image = CType(resources.GetObject("Button_Reservar_Venta.Image"), System.Drawing.Image)
        Me.Button_Reservar_Venta.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button_Reservar_Venta.Location = New System.Drawing.Point(5, 4)
        Me.Button_Reservar_Venta.Name = "Button_Reservar_Venta"
        Me.Button_Reservar_Venta.Size = New System.Drawing.Size(178, 46)
        Me.Button_Reservar_Venta.TabIndex = 102
        Me.Button_Reservar_Venta.Text = "Reservar Venta"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Controls.Add(Me.TabPage7)
        Me.TabControl1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabControl1.Location = New System.Drawing.Point(5, 84)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(555, 300)
        Me.TabControl1.TabIndex = 99
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.TabPage1.Controls.Add(Me.Button_IgualarImportes)
        Me.TabPage1.Controls.Add(Me.Label_IgualarImportes)
        Me.TabPage1.Controls.Add(Me.TextBox_PagosAnuales_Hipoteca)
        Me.TabPage1.Controls.Add(Me.TextBox_NumeroAños_Hipoteca)
        Me.TabPage1.Controls.Add(Me.TextBox_InteresAnual_Hipoteca)
        Me.TabPage1.Controls.Add(Me.Label64)
        Me.TabPage1.Controls.Add(Me.Label63)
        Me.TabPage1.Controls.Add(Me.Label51)
        Me.TabPage1.Controls.Add(Me.TextBox_Venta_CuotaHipoteca)
        Me.TabPage1.Controls.Add(Me.Label52)
        Me.TabPage1.Controls.Add(Me.TextBox_Venta_SumaImportesMasIVA)
        Me.TabPage1.Controls.Add(Me.Label47)
        Me.TabPage1.Controls.Add(Me.TextBox_Venta_IVA)
        Me.TabPage1.Controls.Add(Me.Label46)
        Me.TabPage1.Controls.Add(Me.TextBox_Venta_PorcentajeIVA)
        Me.TabPage1.Controls.Add(Me.SimpleButton4)
        Me.TabPage1.Controls.Add(Me.TextBox_Venta_SumaImportes)
        Me.TabPage1.Controls.Add(Me.Label49)
        Me.TabPage1.Controls.Add(Me.PictureBox18)
        Me.TabPage1.Controls.Add(Me.TextBox_Venta_Hipoteca)
        Me.TabPage1.Controls.Add(Me.TextBox_Venta_EfectosImporte)
        Me.TabPage1.Controls.Add(Me.TextBox_Venta_ImporteAlContrato)
        Me.TabPage1.Controls.Add(Me.TextBox_Venta_Reserva)
        Me.TabPage1.Controls.Add(Me.PictureBox17)
        Me.TabPage1.Controls.Add(Me.Label48)
        Me.TabPage1.Controls.Add(Me.Label43)
        Me.TabPage1.Controls.Add(Me.PictureBox13)
        Me.TabPage1.Controls.Add(Me.PictureBox14)
        Me.TabPage1.Controls.Add(Me.TextBox_Venta_CuotasEfectos)
        Me.TabPage1.Controls.Add(Me.Date_Venta_EfectosAL)
        Me.TabPage1.Controls.Add(Me.Date_Venta_EfectosDEL)
        Me.TabPage1.Controls.Add(Me.Label44)
        Me.TabPage1.Controls.Add(Me.TextBox_Venta_Efectos)
        Me.TabPage1.Controls.Add(Me.Label45)
        Me.TabPage1.Controls.Add(Me.Label42)
        Me.TabPage1.Controls.Add(Me.PictureBox12)
        Me.TabPage1.Controls.Add(Me.PictureBox11)
        Me.TabPage1.Controls.Add(Me.TextBox_Venta_CuotasAlContrato)
        Me.TabPage1.Controls.Add(Me.Date_Venta_AlContratoAL)
        Me.TabPage1.Controls.Add(Me.Date_Venta_AlContratoDEL)
        Me.TabPage1.Controls.Add(Me.Label41)
        Me.TabPage1.Controls.Add(Me.TextBox_Venta_AlContrato)
        Me.TabPage1.Controls.Add(Me.Label40)
        Me.TabPage1.Controls.Add(Me.Label39)
        Me.TabPage1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(547, 274)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Forma de Pago"
        '
        'Button_IgualarImportes
        '
        Me.Button_IgualarImportes.Appearance.BackColor = System.Drawing.Color.Black
        Me.Button_IgualarImportes.Appearance.BackColor2 = System.Drawing.Color.Gainsboro
        Me.Button_IgualarImportes.Appearance.ForeColor = System.Drawing.Color.White
        Me.Button_IgualarImportes.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.Button_IgualarImportes.Appearance.Options.UseBackColor = True
        Me.Button_IgualarImportes.Appearance.Options.UseForeColor = True
        Me.Button_IgualarImportes.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.Button_IgualarImportes.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_IgualarImportes.Location = New System.Drawing.Point(509, 195)
        Me.Button_IgualarImportes.Name = "Button_IgualarImportes"
        Me.Button_IgualarImportes.Size = New System.Drawing.Size(18, 18)
        Me.Button_IgualarImportes.TabIndex = 163
        Me.Button_IgualarImportes.Text = "="
        Me.Button_IgualarImportes.ToolTip = "Poner este Importe en el Importe Venta de la parte superior"
        Me.Button_IgualarImportes.Visible = False
        '
        'Label_IgualarImportes
        '
        Me.Label_IgualarImportes.AutoSize = True
        Me.Label_IgualarImportes.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_IgualarImportes.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_IgualarImportes.Location = New System.Drawing.Point(20, 342)
        Me.Label_IgualarImportes.Name = "Label_IgualarImportes"
        Me.Label_IgualarImportes.Size = New System.Drawing.Size(507, 13)
        Me.Label_IgualarImportes.TabIndex = 162
        Me.Label_IgualarImportes.Text = "Si el color de la Suma de Importes es Rojo indica que no coincide con el Importe " &
    "Venta de la Parte Superior"
        Me.Label_IgualarImportes.Visible = False
        '
        'TextBox_PagosAnuales_Hipoteca
        '
        Me.TextBox_PagosAnuales_Hipoteca.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_PagosAnuales_Hipoteca.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox_PagosAnuales_Hipoteca.Location = New System.Drawing.Point(121, 247)
        Me.TextBox_PagosAnuales_Hipoteca.Name = "TextBox_PagosAnuales_Hipoteca"
        Me.TextBox_PagosAnuales_Hipoteca.Size = New System.Drawing.Size(32, 20)
        Me.TextBox_PagosAnuales_Hipoteca.TabIndex = 161
        Me.TextBox_PagosAnuales_Hipoteca.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox_NumeroAños_Hipoteca
        '
        Me.TextBox_NumeroAños_Hipoteca.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_NumeroAños_Hipoteca.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox_NumeroAños_Hipoteca.Location = New System.Drawing.Point(121, 223)
        Me.TextBox_NumeroAños_Hipoteca.Name = "TextBox_NumeroAños_Hipoteca"
        Me.TextBox_NumeroAños_Hipoteca.Size = New System.Drawing.Size(32, 20)
        Me.TextBox_NumeroAños_Hipoteca.TabIndex = 160
        Me.TextBox_NumeroAños_Hipoteca.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox_InteresAnual_Hipoteca
        '
        Me.TextBox_InteresAnual_Hipoteca.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_InteresAnual_Hipoteca.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox_InteresAnual_Hipoteca.Location = New System.Drawing.Point(121, 200)
        Me.TextBox_InteresAnual_Hipoteca.Name = "TextBox_InteresAnual_Hipoteca"
        Me.TextBox_InteresAnual_Hipoteca.Size = New System.Drawing.Size(54, 20)
        Me.TextBox_InteresAnual_Hipoteca.TabIndex = 159
        Me.TextBox_InteresAnual_Hipoteca.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label64
        '
        Me.Label64.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label64.Location = New System.Drawing.Point(13, 247)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(101, 19)
        Me.Label64.TabIndex = 158
        Me.Label64.Text = "Págos nuales"
        Me.Label64.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label63
        '
        Me.Label63.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label63.Location = New System.Drawing.Point(6, 223)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(108, 19)
        Me.Label63.TabIndex = 157
        Me.Label63.Text = "Número de años"
        Me.Label63.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label51
        '
        Me.Label51.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.Location = New System.Drawing.Point(8, 200)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(108, 19)
        Me.Label51.TabIndex = 156
        Me.Label51.Text = "Interes Anual"
        Me.Label51.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_Venta_CuotaHipoteca
        '
        Me.TextBox_Venta_CuotaHipoteca.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Venta_CuotaHipoteca.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox_Venta_CuotaHipoteca.Location = New System.Drawing.Point(121, 177)
        Me.TextBox_Venta_CuotaHipoteca.Name = "TextBox_Venta_CuotaHipoteca"
        Me.TextBox_Venta_CuotaHipoteca.Size = New System.Drawing.Size(91, 20)
        Me.TextBox_Venta_CuotaHipoteca.TabIndex = 134
        Me.TextBox_Venta_CuotaHipoteca.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.ForeColor = System.Drawing.Color.Black
        Me.Label52.Location = New System.Drawing.Point(19, 179)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(95, 13)
        Me.Label52.TabIndex = 133
        Me.Label52.Text = "Cuota Hipoteca"
        '
        'TextBox_Venta_SumaImportesMasIVA
        '
        Me.TextBox_Venta_SumaImportesMasIVA.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Venta_SumaImportesMasIVA.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox_Venta_SumaImportesMasIVA.Location = New System.Drawing.Point(408, 247)
        Me.TextBox_Venta_SumaImportesMasIVA.Name = "TextBox_Venta_SumaImportesMasIVA"
        Me.TextBox_Venta_SumaImportesMasIVA.Size = New System.Drawing.Size(100, 20)
        Me.TextBox_Venta_SumaImportesMasIVA.TabIndex = 131
        Me.TextBox_Venta_SumaImportesMasIVA.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.ForeColor = System.Drawing.Color.Black
        Me.Label47.Location = New System.Drawing.Point(190, 251)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(212, 13)
        Me.Label47.TabIndex = 130
        Me.Label47.Text = "Importe Total (Importe Venta + IVA) "
        '
        'TextBox_Venta_IVA
        '
        Me.TextBox_Venta_IVA.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Venta_IVA.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox_Venta_IVA.Location = New System.Drawing.Point(408, 221)
        Me.TextBox_Venta_IVA.Name = "TextBox_Venta_IVA"
        Me.TextBox_Venta_IVA.Size = New System.Drawing.Size(100, 20)
        Me.TextBox_Venta_IVA.TabIndex = 128
        Me.TextBox_Venta_IVA.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.ForeColor = System.Drawing.Color.Black
        Me.Label46.Location = New System.Drawing.Point(327, 224)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(70, 13)
        Me.Label46.TabIndex = 127
        Me.Label46.Text = "% de I.V.A."
        '
        'TextBox_Venta_PorcentajeIVA
        '
        Me.TextBox_Venta_PorcentajeIVA.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Venta_PorcentajeIVA.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox_Venta_PorcentajeIVA.Location = New System.Drawing.Point(278, 221)
        Me.TextBox_Venta_PorcentajeIVA.Name = "TextBox_Venta_PorcentajeIVA"
        Me.TextBox_Venta_PorcentajeIVA.Size = New System.Drawing.Size(42, 20)
        Me.TextBox_Venta_PorcentajeIVA.TabIndex = 126
        Me.TextBox_Venta_PorcentajeIVA.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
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
        Me.SimpleButton4.Location = New System.Drawing.Point(13, 153)
        Me.SimpleButton4.Name = "SimpleButton4"
        Me.SimpleButton4.Size = New System.Drawing.Size(208, 18)
        Me.SimpleButton4.TabIndex = 125
        Me.SimpleButton4.Text = "Cálculo de Hipotecas"
        '
        'TextBox_Venta_SumaImportes
        '
        Me.TextBox_Venta_SumaImportes.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Venta_SumaImportes.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox_Venta_SumaImportes.Location = New System.Drawing.Point(408, 194)
        Me.TextBox_Venta_SumaImportes.Name = "TextBox_Venta_SumaImportes"
        Me.TextBox_Venta_SumaImportes.Size = New System.Drawing.Size(100, 20)
        Me.TextBox_Venta_SumaImportes.TabIndex = 124
        Me.TextBox_Venta_SumaImportes.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.ForeColor = System.Drawing.Color.Black
        Me.Label49.Location = New System.Drawing.Point(290, 198)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(112, 13)
        Me.Label49.TabIndex = 123
        Me.Label49.Text = "Suma de Importes "
        '
        'PictureBox18
        '
        Me.PictureBox18.BackColor = System.Drawing.Color.Black
        Me.PictureBox18.Location = New System.Drawing.Point(313, 178)
        Me.PictureBox18.Name = "PictureBox18"
        Me.PictureBox18.Size = New System.Drawing.Size(209, 2)
        Me.PictureBox18.TabIndex = 122
        Me.PictureBox18.TabStop = False
        '
        'TextBox_Venta_Hipoteca
        '
        Me.TextBox_Venta_Hipoteca.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Venta_Hipoteca.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox_Venta_Hipoteca.Location = New System.Drawing.Point(408, 148)
        Me.TextBox_Venta_Hipoteca.Name = "TextBox_Venta_Hipoteca"
        Me.TextBox_Venta_Hipoteca.Size = New System.Drawing.Size(100, 20)
        Me.TextBox_Venta_Hipoteca.TabIndex = 120
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
    End Sub
    Friend WithEvents Picture_brilaLia As System.Windows.Forms.PictureBox
End Class
