Partial Class Ficha_Inmueble
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label_Pagina10 As System.Windows.Forms.Label
    Friend WithEvents Label_Pagina9 As System.Windows.Forms.Label
    Friend WithEvents Label_Pagina8 As System.Windows.Forms.Label
    Friend WithEvents Label_Pagina7 As System.Windows.Forms.Label
    Friend WithEvents Label_Pagina6 As System.Windows.Forms.Label
    Friend WithEvents Label_Pagina5 As System.Windows.Forms.Label
    Friend WithEvents Label_Pagina4 As System.Windows.Forms.Label
    Friend WithEvents Label_Pagina3 As System.Windows.Forms.Label
    Friend WithEvents Label_Pagina2 As System.Windows.Forms.Label
    Friend WithEvents Label_Pagina1 As System.Windows.Forms.Label
    Friend WithEvents Label_Pagina0 As System.Windows.Forms.Label
    Friend WithEvents PictureBox0 As System.Windows.Forms.PictureBox
    Public WithEvents ListView1 As System.Windows.Forms.ListView

    Friend WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader4 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader5 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents Button__EscanearDocumento As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Button_ModificarNombreDocumento As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Button_AñadirNuevosDocumentos As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Button_DescargarTodosDocumentos As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Button_AbrirDocumento As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Label_Informacion As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ProgressBarControl1 As DevExpress.XtraEditors.ProgressBarControl
    Friend WithEvents OpenFileDialog2 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents Timer_OpenFile2 As System.Windows.Forms.Timer
    Friend WithEvents ListView2 As System.Windows.Forms.ListView
    Friend WithEvents Fecha01 As System.Windows.Forms.ColumnHeader
    Friend WithEvents Documento01 As System.Windows.Forms.ColumnHeader

    Friend WithEvents Button_EliminarDocumento As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Timer5 As System.Windows.Forms.Timer

    Friend WithEvents Button_Videos As DevExpress.XtraEditors.SimpleButton

    Friend WithEvents SimpleButton2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents ListView2_Video As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader6 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader7 As System.Windows.Forms.ColumnHeader

    Friend WithEvents Label_Video As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ProgressBarControl2 As DevExpress.XtraEditors.ProgressBarControl
    Friend WithEvents SimpleButton6 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton7 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton8 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton9 As DevExpress.XtraEditors.SimpleButton
    Public WithEvents ListView1_Video As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader8 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader9 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader10 As System.Windows.Forms.ColumnHeader
    Friend WithEvents OpenFileDialog3 As System.Windows.Forms.OpenFileDialog
End Class
