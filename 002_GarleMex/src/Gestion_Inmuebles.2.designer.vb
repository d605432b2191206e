Partial Class Gestion_Inmuebles
    Inherits System.Windows.Forms.Form

    Friend WithEvents Button_CerrarInmueble As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Picture_logoLamb As System.Windows.Forms.PictureBox
    Friend WithEvents Picture_LogoCliente As System.Windows.Forms.PictureBox
    Friend WithEvents Button_Nuevo As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Picture_Impresora As System.Windows.Forms.PictureBox
    Friend WithEvents Button_Editar_Seleccionado As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Label1_Numero_Inmuebles As System.Windows.Forms.Label
    Friend WithEvents Label_Registros_Encontrados As System.Windows.Forms.Label
    Friend WithEvents Button_Aplicar_Filtro As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents TextBox_Criterio As System.Windows.Forms.TextBox
    Friend WithEvents Combo_Tipo_Busqueda As System.Windows.Forms.ComboBox
    Friend WithEvents Label_Buscar_por As System.Windows.Forms.Label
    Friend WithEvents ComboBox_Situacion_Inmueble As System.Windows.Forms.ComboBox
    Friend WithEvents Label_Situacion_Inmueble As System.Windows.Forms.Label
    Friend WithEvents Timer_Refrescar_Inmuebles As System.Windows.Forms.Timer
    Friend WithEvents Button_VerTodo As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents comboCamposGenerico As System.Windows.Forms.ComboBox
    Friend WithEvents GridControl_Lista_Inmuebles As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents Num As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Button_ModificarColumna As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Timer_ModificarColumna As System.Windows.Forms.Timer
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents ProgressBarControl1 As DevExpress.XtraEditors.ProgressBarControl
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents ToolTipController1 As DevExpress.Utils.ToolTipController
    Friend WithEvents CheckedListBox_Tipos_de_Inmuebles As DevExpress.XtraEditors.CheckedListBoxControl
    Friend WithEvents CheckedListBoxControl1 As DevExpress.XtraEditors.CheckedListBoxControl
    Friend WithEvents Button_AsociarInmueblealaVisita As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Button_InvertirSeleccion As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ComboBox_Zona As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ComboBox_Dormitorios As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents ComboBox_Baños As System.Windows.Forms.ComboBox
    Friend WithEvents ppc As System.Windows.Forms.PrintPreviewControl
End Class
