' Gestion_Alquiler, the rentals list, opened by the menu: no file held it. Only what the compiler
' needs is here yet; the form is written from its callers with issue 8.
Public Class Gestion_Alquiler
    Inherits System.Windows.Forms.Form

End Class
