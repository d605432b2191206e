Partial Class Ficha_Inmueble
    Inherits System.Windows.Forms.Form

    Friend WithEvents Timer_CompradorNuevo As System.Windows.Forms.Timer
    Friend WithEvents Timer_InquilinoNuevo As System.Windows.Forms.Timer
    Friend WithEvents TextBox_ImporteAlquiler As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_ImporteVenta As System.Windows.Forms.TextBox
    Friend WithEvents Button_IgualarImportes As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Label_IgualarImportes As System.Windows.Forms.Label
    Friend WithEvents TextBox_ImporteComunidad As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox20 As System.Windows.Forms.PictureBox
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton12 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GridControl_Lista_Visitas As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents Situacion_Visita As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents FechaPrevista As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents FechaRealizada As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents NombreCliente As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents InteresadoSINO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents LeGustoSINO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents NumRegCli As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents NumRegInm As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents NumRegVis As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents CheckEdit1 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents TextBox_ReferenciaAutomatica As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox_Zona As System.Windows.Forms.ComboBox
    Friend WithEvents Timer_EsperandoDocumentoScaneado As System.Windows.Forms.Timer
    Friend WithEvents TextBox_Venta_ImporteVenta As System.Windows.Forms.TextBox
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents TextBox_PorcenComisionVenta As System.Windows.Forms.TextBox
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents TextBox_ComisionVenta As System.Windows.Forms.TextBox
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents TabPage6 As System.Windows.Forms.TabPage
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents TextBox_PorcentComisionAlquiler As System.Windows.Forms.TextBox
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents TextBox_ComisionAlquiler As System.Windows.Forms.TextBox
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents TabPage7 As System.Windows.Forms.TabPage
    Friend WithEvents ComboBox_Compradores As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents Label29 As System.Windows.Forms.Label
End Class
