Partial Class Ficha_Inmueble
    Inherits System.Windows.Forms.Form

    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents TextBox_Venta_SumaImportesMasIVA As System.Windows.Forms.TextBox
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents TextBox_Venta_IVA As System.Windows.Forms.TextBox
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents TextBox_Venta_PorcentajeIVA As System.Windows.Forms.TextBox
    Friend WithEvents SimpleButton4 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents TextBox_Venta_SumaImportes As System.Windows.Forms.TextBox
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents PictureBox18 As System.Windows.Forms.PictureBox
    Friend WithEvents TextBox_Venta_EfectosImporte As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Venta_ImporteAlContrato As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Venta_Reserva As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox17 As System.Windows.Forms.PictureBox
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents PictureBox13 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox14 As System.Windows.Forms.PictureBox
    Friend WithEvents TextBox_Venta_CuotasEfectos As System.Windows.Forms.TextBox
    Friend WithEvents Date_Venta_EfectosAL As DevExpress.XtraEditors.DateEdit
    Friend WithEvents Date_Venta_EfectosDEL As DevExpress.XtraEditors.DateEdit
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents TextBox_Venta_Efectos As System.Windows.Forms.TextBox
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents PictureBox12 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox11 As System.Windows.Forms.PictureBox
    Friend WithEvents TextBox_Venta_CuotasAlContrato As System.Windows.Forms.TextBox
    Friend WithEvents Date_Venta_AlContratoAL As DevExpress.XtraEditors.DateEdit
    Friend WithEvents Date_Venta_AlContratoDEL As DevExpress.XtraEditors.DateEdit
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents TextBox_Venta_AlContrato As System.Windows.Forms.TextBox
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents ListView_Lista_Compradores As System.Windows.Forms.ListView
    Friend WithEvents nombre As System.Windows.Forms.ColumnHeader
    Friend WithEvents Referencia As System.Windows.Forms.ColumnHeader

End Class
