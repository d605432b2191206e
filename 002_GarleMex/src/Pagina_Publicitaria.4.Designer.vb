Partial Class Pagina_Publicitaria
    Inherits System.Windows.Forms.Form

    Friend WithEvents Picture_01 As System.Windows.Forms.PictureBox
    Friend WithEvents Picture_03 As System.Windows.Forms.PictureBox
    Friend WithEvents Picture_02 As System.Windows.Forms.PictureBox
    Friend WithEvents ToolTipController1 As DevExpress.Utils.ToolTipController
    Friend WithEvents ProgressBarControl1 As DevExpress.XtraEditors.ProgressBarControl
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents ImageList2 As System.Windows.Forms.ImageList
    Friend WithEvents Group_HerramientasTexto As System.Windows.Forms.GroupBox
    Friend WithEvents Group_HerramientasImagenes As System.Windows.Forms.GroupBox
    Friend WithEvents Group_HerramientasOtras As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents Picture_Foto06 As System.Windows.Forms.PictureBox
    Friend WithEvents Picture_Foto05 As System.Windows.Forms.PictureBox
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents RadioButton4 As System.Windows.Forms.RadioButton
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents RadioButton6 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton7 As System.Windows.Forms.RadioButton
    Friend WithEvents Combo_ColorBarraVenta As System.Windows.Forms.ComboBox
    Friend WithEvents Picture_Barra_RojoVenta As System.Windows.Forms.PictureBox
    Friend WithEvents Picture_Barra_AzulVenta As System.Windows.Forms.PictureBox
    Friend WithEvents Picture_Barra_VerdeVenta As System.Windows.Forms.PictureBox
    Friend WithEvents Picture_Barra_AmarilloVenta As System.Windows.Forms.PictureBox
    Friend WithEvents Picture_Barra_NaranjaVenta As System.Windows.Forms.PictureBox
    Friend WithEvents Picture_Barra_VioletaVenta As System.Windows.Forms.PictureBox
    Friend WithEvents Picture_Barra_RojoAlquiler As System.Windows.Forms.PictureBox
    Friend WithEvents Picture_Barra_AzulAlquiler As System.Windows.Forms.PictureBox
    Friend WithEvents Picture_Barra_VerdeAlquiler As System.Windows.Forms.PictureBox
    Friend WithEvents Picture_Barra_AmarilloAlquiler As System.Windows.Forms.PictureBox
    Friend WithEvents Picture_Barra_NaranjaAlquiler As System.Windows.Forms.PictureBox
    Friend WithEvents Picture_Barra_VioletaAlquiler As System.Windows.Forms.PictureBox
    Friend WithEvents ColorEdit2 As DevExpress.XtraEditors.ColorEdit
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ColorEdit1 As DevExpress.XtraEditors.ColorEdit
    Friend WithEvents RadioButton5 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton9 As System.Windows.Forms.RadioButton
    Friend WithEvents Combo_TamañoFuente As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
End Class
