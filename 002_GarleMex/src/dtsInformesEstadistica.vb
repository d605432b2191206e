Partial Class dtsInformesEstadistica
    Partial Class tablaImportesOPDataTable

    End Class

End Class
