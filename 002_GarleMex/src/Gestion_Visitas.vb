' Gestion_Visitas, the visits list, opened by the menu: no file held it. Only what the compiler
' needs is here yet; the form is written from its callers with issue 8.
Public Class Gestion_Visitas
    Inherits System.Windows.Forms.Form

End Class
