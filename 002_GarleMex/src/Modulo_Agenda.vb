Module Modulo_Agenda
    Public Ruta_AgendaPersonal As String = ""
    Public Ruta_AgendaServidor As String = ""
    ''' <summary>
    ''' Fields are stored in declared order, so changing any VBFixedString width or the field order
    ''' shifts every later field in records already saved.
    ''' </summary>
    Structure Estructura_Citas
        <VBFixedString(35)> Dim ID As String
        <VBFixedString(200)> Dim Description As String
        Dim EndTime As Date
        Dim Label As Integer
        <VBFixedString(30)> Dim Location As String
        <VBFixedString(30)> Dim ContactInfo As String
        Dim StartTime As Date
        Dim Status As Integer
        <VBFixedString(10)> Dim Subject As String
        <VBFixedString(10)> Dim EventType As String
        Dim AllDay As Boolean
        Dim RemindeInfo_AlertTime As Date
        Dim RemindeInfo_TimeBeforeStart As TimeSpan
        <VBFixedString(100)> Dim Vacio As String
    End Structure

End Module
