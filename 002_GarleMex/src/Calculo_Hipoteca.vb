' Calculo_Hipoteca, the mortgage calculator that Ficha_Inmueble and Gestion_Herramientas open: no
' file held it. Only the controls its callers fill are here yet; the form is written from its
' callers with issue 8.
Public Class Calculo_Hipoteca
    Inherits System.Windows.Forms.Form

    Friend WithEvents Text_Capital As New System.Windows.Forms.TextBox
    Friend WithEvents Text_InteresAnua As New System.Windows.Forms.TextBox
    Friend WithEvents Text_NumeroAños As New System.Windows.Forms.TextBox
    Friend WithEvents Combo_PagosAnuales As New DevExpress.XtraEditors.ComboBoxEdit

End Class
