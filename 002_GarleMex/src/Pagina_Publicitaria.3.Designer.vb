Partial Class Pagina_Publicitaria
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label_Habitaciones As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Label_MetrosConstruidos As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Label_Zona As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Label_Caracteristicas As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Label_CuartosdeAseo_Value As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Label_CuartosdeBaño_Value As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Label_Habitaciones_Value As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Label_MetrosConstruidos_Value As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Label_Zona_Value As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Label_Calificacion As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Labe_Consumo As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Label_Emisiones As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Picture_Foto02 As System.Windows.Forms.PictureBox
    Friend WithEvents Picture_Foto04 As System.Windows.Forms.PictureBox
    Friend WithEvents Picture_Foto03 As System.Windows.Forms.PictureBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents Picture_04 As System.Windows.Forms.PictureBox
End Class
