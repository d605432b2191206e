Partial Class Ficha_Inmueble
    Inherits System.Windows.Forms.Form

    Friend WithEvents Picture_LogoCliente As System.Windows.Forms.PictureBox
    Friend WithEvents Picture_logoLamb As System.Windows.Forms.PictureBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents TextBox_ReferenciaInmobiliaria As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents L_ReferenciaInmobiliaria As System.Windows.Forms.Label
    Friend WithEvents Combo_TipoInmueble As System.Windows.Forms.ComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Button_Fotos As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Button_Documentos As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Button_Propietarios As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Button_Venta As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Button_Alquiler As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Button_Instalaciones As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Button_Situacion As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Button_Caracteresticas As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents TextBox_ExplicacionPublicidad As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents TextBox_TituloExplicacionPublicidad As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Panel_Fotos As System.Windows.Forms.Panel
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox9 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents Button_GuardarInmueble As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Panel_Caracteristicas As System.Windows.Forms.Panel
    Friend WithEvents Panel_Instalaciones As System.Windows.Forms.Panel
    Friend WithEvents Panel_Alquiler As System.Windows.Forms.Panel
    Friend WithEvents Panel_Documentos As System.Windows.Forms.Panel
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
End Class
