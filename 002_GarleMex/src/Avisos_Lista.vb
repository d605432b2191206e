' Avisos_Lista, the alerts of the day, opened by the menu and by Gestion_Herramientas: no file
' held it. Only what the compiler needs is here yet; the form is written from its callers with
' issue 8.
Public Class Avisos_Lista
    Inherits System.Windows.Forms.Form

End Class
