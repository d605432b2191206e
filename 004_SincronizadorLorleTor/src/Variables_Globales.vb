' This part's own globals of the shared module Variables_Globales (001_EnviodeSMSLorleTor and
' 003_SincronizadorCloud hold the rest of it).
Partial Public Module Variables_Globales

    Public Demo_Internet As Boolean

End Module
