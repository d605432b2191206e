Partial Class Ficha_Inmueble
    Inherits System.Windows.Forms.Form

    Friend WithEvents TextBox_Caracteristicas_NumAscensores As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Caracteristicas_NumTrasteros As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Caracteristicas_NumDormitorios As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Caracteristicas_MetrosConstruidos As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Caracteristicas_MetrosUtiles As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Caracteristicas_MetrosTotales As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Caracteristicas_AñoConstruccion As System.Windows.Forms.TextBox
    Friend WithEvents Label_Car_NumAseos As System.Windows.Forms.Label
    Friend WithEvents Label_Car_NumGarajes As System.Windows.Forms.Label
    Friend WithEvents Label_Car_NumBañ As System.Windows.Forms.Label
    Friend WithEvents Label_Car_NumAsce As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents CheckBox_Caracteristicas_PisoNuevo As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_Caracteristicas_CocinaAmueblada As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox_Caracteristicas_NumGarages As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Caracteristicas_NumAseos As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox_Caracteristicas_PisoAmueblado As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox_Caracteristicas_NumBaños As System.Windows.Forms.TextBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents RadioButton_Calificacion_G As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_Calificacion_F As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_Calificacion_E As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_Calificacion_D As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_Calificacion_C As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_Calificacion_B As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_Calificacion_A As System.Windows.Forms.RadioButton
    Friend WithEvents TextBox_ConsumoEnergia As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_EmisionesCO2 As System.Windows.Forms.TextBox
    Friend WithEvents Button_BorrarInmueble As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
End Class
