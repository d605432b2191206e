''' <summary>
''' The form's size, title and icon come entirely from its designer partial.
''' </summary>
Public Class Ficha_Inmobiliaria

End Class
