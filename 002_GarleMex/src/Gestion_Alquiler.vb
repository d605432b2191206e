''' <summary>
''' The rentals list that the menu opens: the sales list (Gestion_Ventas) of the properties whose
''' state is one of a rental, with their rent and tenants.
''' </summary>
Public Class Gestion_Alquiler
    Inherits Gestion_Ventas

    Public Sub New()
        Text = "Gestión de Alquileres"
        Label_Titulo.Text = "Alquileres"
        Precio_Columna.Caption = "Alquiler"
        Clientes_Columna.Caption = "Inquilinos"
    End Sub

    Friend Overrides Function Situaciones() As String()
        Return {"Alquiler", "Venta o Alquiler", "Alquiler Reservado", "Alquilado"}
    End Function

    Friend Overrides Function Precio(ByVal Inmueble As Estructura_Inmueble01) As String
        Return Inmueble.Alquiler_TotalRecibo
    End Function

    Friend Overrides Function Clientes(ByVal Inmueble As Estructura_Inmueble01) As String
        Return Inmueble.REFERENCIA_CLIENTES_ALQUILAN
    End Function

End Class
