Partial Class Ficha_Inmueble
    Inherits System.Windows.Forms.Form

    Friend WithEvents Button_DeshacerVenta As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PictureBox_Estado As System.Windows.Forms.PictureBox
    Friend WithEvents TabAlquiler As System.Windows.Forms.TabControl
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents Date_Alquiler_FechaAL As DevExpress.XtraEditors.DateEdit
    Friend WithEvents Date_Alquiler_FechaDEL As DevExpress.XtraEditors.DateEdit
    Friend WithEvents Date_Alquiler_FechaContrato As DevExpress.XtraEditors.DateEdit
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents TextBox_Alquiler_InterComunidad As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox_Alquiler_FormaCobro As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox_Alquiler_FormaPago As System.Windows.Forms.ComboBox
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents TextBox_Alquiler_TotalRecibo As System.Windows.Forms.TextBox
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents PictureBox10 As System.Windows.Forms.PictureBox
    Friend WithEvents TextBox_Alquiler_Comunidad As System.Windows.Forms.TextBox
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents TextBox_Alquiler_ImporteNeto As System.Windows.Forms.TextBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Button_establecer_Arrendatarios As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents ListView_Lista_Arrendatarios As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents Button_Deshacer_Alquiler As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Button_Realizar_Alquiler As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton_EliminaFoto As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton_SubirFoto As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents ProgressBar_SubeFoto As DevExpress.XtraEditors.ProgressBarControl
    Friend WithEvents Label_SubirFoto As System.Windows.Forms.Label
    Friend WithEvents Timer_OpenFile As System.Windows.Forms.Timer
    Friend WithEvents Timer_ListaFotos As System.Windows.Forms.Timer
    Friend WithEvents SimpleButton_AbreFoto As DevExpress.XtraEditors.SimpleButton
    Public WithEvents ListView1_Foto As System.Windows.Forms.ListView
    Friend WithEvents FechaOrden As System.Windows.Forms.ColumnHeader
    Friend WithEvents Documentos As System.Windows.Forms.ColumnHeader
    Friend WithEvents Fecha As System.Windows.Forms.ColumnHeader
    Friend WithEvents SimpleButton_EscanearFoto As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton_EliminarTodas As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton_DescargarTodas As DevExpress.XtraEditors.SimpleButton

End Class
