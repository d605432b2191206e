Partial Class Gestión_Clientes
    Inherits System.Windows.Forms.Form

    Friend WithEvents Button_Editar_Seleccionado As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents TextBox_Filtro As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox_Tipo_Filtro As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TextBox_Entre2 As System.Windows.Forms.TextBox
    Friend WithEvents Label_Y As System.Windows.Forms.Label
    Friend WithEvents Label_Importe As System.Windows.Forms.Label
    Friend WithEvents TextBox_Entre1 As System.Windows.Forms.TextBox
    Friend WithEvents Combo_Tipo_Operacion As System.Windows.Forms.ComboBox
    Friend WithEvents Label_Tipo_Tipo_Operacion As System.Windows.Forms.Label
    Friend WithEvents Label1_Numero_Clientes As System.Windows.Forms.Label
    Friend WithEvents Label_Registros_Encontrados As System.Windows.Forms.Label
    Friend WithEvents Button_Aplicar_Filtro As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Button_NuevoCliente As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Button_CerrarBusqueda As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Picture_logoLamb As System.Windows.Forms.PictureBox
    Friend WithEvents Picture_LogoCliente As System.Windows.Forms.PictureBox
    Friend WithEvents Button_BuscarTodos As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents comboCamposGenerico As System.Windows.Forms.ComboBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents GridControl_Lista_Clientes As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents Num As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents Picture_Impresora As System.Windows.Forms.PictureBox
    Friend WithEvents ToolTipController1 As DevExpress.Utils.ToolTipController
    Friend WithEvents ProgressBarControl1 As DevExpress.XtraEditors.ProgressBarControl
    Friend WithEvents Button_ModificarColumna As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Timer_ModificarColumna As System.Windows.Forms.Timer
    Friend WithEvents SimpleButton_EnviarSMS As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents CheckedListBox_Tipos_de_Inmuebles As DevExpress.XtraEditors.CheckedListBoxControl
    Friend WithEvents Button_AsociarClientealaVisita As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents CheckedListBox_EstadoCliente As DevExpress.XtraEditors.CheckedListBoxControl
    Friend WithEvents Button_InvertirSeleccion As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ComboBox_Zona As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
End Class
