Partial Class Ficha_Cliente
    Inherits System.Windows.Forms.Form

    Friend WithEvents TextBox_Email As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Movil As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Nif As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Telefono As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_CP As System.Windows.Forms.TextBox
    Friend WithEvents Label_Domicilio As System.Windows.Forms.Label
    Friend WithEvents TextBox_Provincia As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Poblacion As System.Windows.Forms.TextBox
    Friend WithEvents Label_Poblacion As System.Windows.Forms.Label
    Friend WithEvents TextBox_Domicilio As System.Windows.Forms.TextBox
    Friend WithEvents Label_Email As System.Windows.Forms.Label
    Friend WithEvents Label_Provincia As System.Windows.Forms.Label
    Friend WithEvents Label_Tlfn As System.Windows.Forms.Label
    Friend WithEvents Label_CP As System.Windows.Forms.Label
    Friend WithEvents ListView_InmueblesAlquiler As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader4 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader9 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ListView_InmueblesVenta As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader5 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader6 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader7 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader8 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader10 As System.Windows.Forms.ColumnHeader
    Friend WithEvents SimpleButton2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents ToolTipController1 As DevExpress.Utils.ToolTipController
    Friend WithEvents CheckedListBox_Tipos_de_Inmuebles As DevExpress.XtraEditors.CheckedListBoxControl
    Friend WithEvents SimpleButton12 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents XtraTabPage2 As DevExpress.XtraTab.XtraTabPage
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
    Friend WithEvents SimpleButton10 As DevExpress.XtraEditors.SimpleButton
End Class
