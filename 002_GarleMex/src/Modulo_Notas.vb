''' <summary>
''' Fixed-width 611-character note record: date, text and a one-character deletion mark.
''' </summary>
Module Modulo_Notas

    Structure NOTA
        <VBFixedString(10)> Dim fechaNota As String
        <VBFixedString(600)> Dim nota As String
        <VBFixedString(1)> Dim borrado As String

    End Structure

End Module
