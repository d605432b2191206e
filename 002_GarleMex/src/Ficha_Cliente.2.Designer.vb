Partial Class Ficha_Cliente
    Inherits System.Windows.Forms.Form

    Friend WithEvents Picture_LogoCliente As System.Windows.Forms.PictureBox
    Friend WithEvents Picture_logoLamb As System.Windows.Forms.PictureBox
    Friend WithEvents Button_Grabar_Cliente As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Button_CerrarBusqueda As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Button_Buscar_Inmueble As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Picture_Impresora As System.Windows.Forms.PictureBox
    Friend WithEvents Label_Nombre_Cliente As System.Windows.Forms.Label
    Friend WithEvents TextBox_Nombre_Cliente As System.Windows.Forms.TextBox
    Friend WithEvents Combo_Interesado_en As System.Windows.Forms.ComboBox
    Friend WithEvents Label_Interesado_en As System.Windows.Forms.Label
    Friend WithEvents Label_importe_Comp As System.Windows.Forms.Label
    Friend WithEvents TextBox_Entre As System.Windows.Forms.TextBox
    Friend WithEvents Label_Y As System.Windows.Forms.Label
    Friend WithEvents TextBox_Hasta As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox_Avisar As System.Windows.Forms.CheckBox
    Friend WithEvents Date_Fecha1Visita As DevExpress.XtraEditors.DateEdit
    Friend WithEvents Label_Priemera_Visita As System.Windows.Forms.Label
    Friend WithEvents Label_UltVisita As System.Windows.Forms.Label
    Friend WithEvents Date_UltimaVisita As DevExpress.XtraEditors.DateEdit
    Friend WithEvents Label_Situacion As System.Windows.Forms.Label
    Friend WithEvents PictureBox15 As System.Windows.Forms.PictureBox
    Friend WithEvents XtraTabControl1 As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents XtraTabPage1 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents XtraTabPage3 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents XtraTabPage4 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents TextBox_Cliente_CC_IVAN As System.Windows.Forms.TextBox
    Friend WithEvents Label_Nif As System.Windows.Forms.Label
    Friend WithEvents TextBox_Cliente_CC_Entidad As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label_Movil As System.Windows.Forms.Label
    Friend WithEvents TextBox_Cliente_CC_Sucursal As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Cliente_CC_Cuenta As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents TextBox_Cliente_CC_DC As System.Windows.Forms.TextBox
End Class
