Module Modulo_Agenda
    ''' <summary>
    ''' TOTAL spans 500 characters, the exact sum of the Agenda_Structura widths (5+40+418+2+33+2),
    ''' so a whole entry can be handled as one string.
    ''' </summary>
    Structure Agenda_Structura_COMPLETA
        <VBFixedString(500)> Public TOTAL As String 'Tamaño fijo de la matriz
    End Structure
    Structure Agenda_Structura
        <VBFixedString(5)> Public Realizado As String 'Tamaño fijo de la matriz
        <VBFixedString(40)> Public Tarea As String 'Tamaño fijo de la matriz
        <VBFixedString(418)> Public Texto As String 'Tamaño fijo de la matriz
        <VBFixedString(2)> Public Duracion As String
        <VBFixedString(33)> Public Guid_TareaRepetitiva As String
        <VBFixedString(2)> Public Repetitiva As String
    End Structure
#Region "FICHA DE AGENDA"
    ''' <summary>
    ''' 413 is the sum of the Ficha_Agenda_Structura widths, with Otros_Vacio's 61 characters making
    ''' up the total.
    ''' </summary>
    Structure Ficha_Agenda_Structura_COMPLETA
        <VBFixedString(413)> Public TOTAL As String 'Tamaño fijo de la matriz
    End Structure
    Structure Ficha_Agenda_Structura
        <VBFixedString(40)> Public Nombre As String 'Tamaño fijo de la matriz
        <VBFixedString(40)> Public Direccion As String 'Tamaño fijo de la matriz
        <VBFixedString(30)> Public Poblacion As String 'Tamaño fijo de la matriz
        <VBFixedString(30)> Public Provincia As String 'Tamaño fijo de la matriz
        <VBFixedString(12)> Public Nif As String 'Tamaño fijo de la matriz
        <VBFixedString(6)> Public C_Postal As String 'Tamaño fijo de la matriz
        <VBFixedString(40)> Public E_Mail As String 'Tamaño fijo de la matriz
        <VBFixedString(25)> Public Telefono As String 'Tamaño fijo de la matriz
        <VBFixedString(25)> Public Movil As String 'Tamaño fijo de la matriz
        <VBFixedString(25)> Public Fax As String 'Tamaño fijo de la matriz
        <VBFixedString(40)> Public Observaciones As String 'Tamaño fijo de la matriz
        <VBFixedString(20)> Public Fecha_Modificacion As String 'Tamaño fijo de la matriz
        <VBFixedString(8)> Public Numero_en_Satelite As String 'Tamaño fijo de la matriz
        <VBFixedString(8)> Public Numero_en_Servidor As String 'Tamaño fijo de la matriz
        <VBFixedString(3)> Public BORRADO As String 'Tamaño fijo de la matriz
        ''' <summary>
        ''' Resizing or adding any field above must be balanced here to keep the record at 413
        ''' characters.
        ''' </summary>
        <VBFixedString(61)> Public Otros_Vacio As String 'Tamaño fijo de la matriz
    End Structure
#End Region
End Module
