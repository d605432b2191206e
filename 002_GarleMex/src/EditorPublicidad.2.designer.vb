Partial Class EditorPublicidad
    Inherits System.Windows.Forms.Form

    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label_Caracteristicas_Metros_Totales As System.Windows.Forms.Label
    Friend WithEvents PanelHerramientas As System.Windows.Forms.Panel
    Friend WithEvents Label_Campos As System.Windows.Forms.Label
    Friend WithEvents Label_Caracteristicas_Metros_Utiles As System.Windows.Forms.Label
    Friend WithEvents Label_Caracteristicas_Metros_Costruidos As System.Windows.Forms.Label
    Friend WithEvents Label_Caracteristicas_Numero_Dormitorios As System.Windows.Forms.Label
    Friend WithEvents Label_Caracteristicas_Numero_Garajes As System.Windows.Forms.Label
    Friend WithEvents Label_Caracteristicas_Numero_Baños As System.Windows.Forms.Label
    Friend WithEvents Label_Caracteristicas_Numero_Aseos As System.Windows.Forms.Label
    Friend WithEvents Label_Caracteristicas_Numero_Trasteros As System.Windows.Forms.Label
    Friend WithEvents Label_Caracteristicas_Numero_Ascensores As System.Windows.Forms.Label
    Friend WithEvents Label1_Caracteristicas_Calificacion_Energetica As System.Windows.Forms.Label
    Friend WithEvents Label_FOLLETO_Titulo_Explicacion_General As System.Windows.Forms.Label
    Friend WithEvents Label_FOLLETO_Explicacion_General As System.Windows.Forms.Label
    Friend WithEvents Label_SituacionInmueble_Calle As System.Windows.Forms.Label
    Friend WithEvents Label_SituacionInmueble_Numero As System.Windows.Forms.Label
    Friend WithEvents Label_SituacionInmueble_Portal As System.Windows.Forms.Label
    Friend WithEvents Label_SituacionInmueble_Planta As System.Windows.Forms.Label
    Friend WithEvents Label_SituacionInmueble_Letra As System.Windows.Forms.Label
    Friend WithEvents Label_SituacionInmueble_Localidad As System.Windows.Forms.Label
    Friend WithEvents Label_SituacionInmueble_Provincia As System.Windows.Forms.Label
    Friend WithEvents Label_SituacionInmueble_Zona As System.Windows.Forms.Label
    Friend WithEvents Label_Ventas_Precio_Venta As System.Windows.Forms.Label
    Friend WithEvents Label_Alquiler_Importe_General As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label_Características As System.Windows.Forms.Label
End Class
