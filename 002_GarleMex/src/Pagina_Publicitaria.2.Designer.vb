Partial Class Pagina_Publicitaria
    Inherits System.Windows.Forms.Form

    Friend WithEvents LabelControl_TituloExplicacion As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents LabelControl_ExplicacionGeneral As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Picture_LogoCliente As System.Windows.Forms.PictureBox
    Friend WithEvents Label_NombreInmobiliaria As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Label_CodigoPoblacion As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Label_TelefonoEmail As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Label_DireccionInmobiliaria As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Picture_Foto01 As System.Windows.Forms.PictureBox
    Friend WithEvents Picture_VentaAlquiler As System.Windows.Forms.PictureBox
    Friend WithEvents Label_ReferenciaInmobiliaria As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Label_TipoInmuebleImporte As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PictureBox_EscalaEnergetica As System.Windows.Forms.PictureBox
    Friend WithEvents Label_CuartosdeAseo As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Label_CuartosdeBaño As DevExpress.XtraEditors.LabelControl
End Class
