' Actualizacion, the update check that the menu's timer opens: no file held it. Only what the
' compiler needs is here yet; the form is written from its callers with issue 8.
Public Class Actualizacion
    Inherits System.Windows.Forms.Form

End Class
