Partial Class Ficha_Inmueble
    Inherits System.Windows.Forms.Form

    Friend WithEvents TextBox_Situacion_Provincia As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Situacion_Localidad As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Situacion_Numero As System.Windows.Forms.TextBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents TextBox_Situacion_Calle As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents TextBox_Situacion_Letra As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Situacion_Planta As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Situacion_Portal As System.Windows.Forms.TextBox
    Friend WithEvents WebBrowser1 As System.Windows.Forms.WebBrowser
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents TextBox_Instalaciones_OtrasInstalaciones As System.Windows.Forms.TextBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents CheckBox_Instalaciones_Gas As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_Instalaciones_FibraOptica As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_Instalaciones_Internet As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_Instalaciones_Telefono As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_Instalaciones_Electricidad As System.Windows.Forms.CheckBox
    Friend WithEvents Date_FechaAlta As DevExpress.XtraEditors.DateEdit
    Friend WithEvents ListView_ListaPropietarios As System.Windows.Forms.ListView
    Friend WithEvents Button_EditarPropietario As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Propietario As System.Windows.Forms.ColumnHeader
    Friend WithEvents NIF As System.Windows.Forms.ColumnHeader
    Friend WithEvents NumReg As System.Windows.Forms.ColumnHeader
    Friend WithEvents Button_Quitar_Propietario As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Timer_propietarioExistente As System.Windows.Forms.Timer
    Friend WithEvents Panel_Ventas As System.Windows.Forms.Panel
    Friend WithEvents Button_establecerIntervinientesVenta As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Date_Venta_FechaVenta As DevExpress.XtraEditors.DateEdit
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Button_Situacion_Refrescar_Mapa As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents ComboBox_situacion_Inmueble As System.Windows.Forms.ComboBox
    Friend WithEvents ButtonRealizarVenta As DevExpress.XtraEditors.SimpleButton

End Class
