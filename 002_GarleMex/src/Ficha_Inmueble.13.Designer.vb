Partial Class Ficha_Inmueble
    Inherits System.Windows.Forms.Form

    Friend WithEvents Timer_OpenFile3 As System.Windows.Forms.Timer
    Friend WithEvents Timer5_Video As System.Windows.Forms.Timer
    Friend WithEvents TextBox_Rename As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Rename_Docu As System.Windows.Forms.TextBox
    Friend WithEvents Timer_Map_Web As System.Windows.Forms.Timer
    Friend WithEvents Button_CerrarInmueble As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PictureBox15 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel_Propietarios As System.Windows.Forms.Panel
    Friend WithEvents Panel_Situacion As System.Windows.Forms.Panel
    Friend WithEvents Panel_Videos As System.Windows.Forms.Panel
    Friend WithEvents TextBox_ReferenciaCatastral As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Button_Interesados As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PictureBox16 As System.Windows.Forms.PictureBox
    Friend WithEvents ToolTipController1 As DevExpress.Utils.ToolTipController
    Friend WithEvents TextBox_ReservaAlquiler As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents PictureBox19 As System.Windows.Forms.PictureBox
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Public WithEvents TextBox_Venta_Hipoteca As System.Windows.Forms.TextBox
    Public WithEvents TextBox_PagosAnuales_Hipoteca As System.Windows.Forms.TextBox
    Public WithEvents TextBox_NumeroAños_Hipoteca As System.Windows.Forms.TextBox
    Public WithEvents TextBox_InteresAnual_Hipoteca As System.Windows.Forms.TextBox
    Public WithEvents TextBox_Venta_CuotaHipoteca As System.Windows.Forms.TextBox
    Friend WithEvents Timer_Arrendatarios As System.Windows.Forms.Timer
    Friend WithEvents SimpleButton3 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton5 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Timer_Compradores As System.Windows.Forms.Timer
    Friend WithEvents Panel_Visitas As System.Windows.Forms.Panel
    Friend WithEvents SimpleButton10 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton11 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Button_Reservar_Alquiler As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Button_Reservar_Venta As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Button_NuevoComprador As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Button_NuevoInquilino As DevExpress.XtraEditors.SimpleButton

End Class
