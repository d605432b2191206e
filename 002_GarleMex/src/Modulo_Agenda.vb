''' <summary>
''' Builds one date-ordered list of agenda entries from the agency's random-access data files.
''' Citas_de_Visitas_y_Avisos opens the visit, client, owner and property files. It turns each
''' qualifying visit and each active alert into an Estructura_Citas through Cita, using the start
''' time that Fecha_y_Hora parses from the record's date and hour texts. For visits, the client name
''' and property reference are fetched by the record numbers stored in the visit. All four files are
''' closed before the sorted list is returned.
''' </summary>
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

    ' A "dd/MM/yyyy" date and a "HH:mm" hour of the records, Nothing when the date is not one.
    Private Function Fecha_y_Hora(ByVal Fecha As String, ByVal Hora As String) As Date?
        Dim Dia As Date
        Dim Momento As TimeSpan
        ' The date must match the pattern exactly, so "5/03/2024" is rejected and the caller skips
        ' that record, while "07/03/2024" with "09:30" yields 7 March 2024 at 09:30.
        If Not Date.TryParseExact(LimpiaCaracteres(Fecha).Trim, "dd/MM/yyyy", Globalization.CultureInfo.InvariantCulture, Globalization.DateTimeStyles.None, Dia) Then Return Nothing
        ' An hour that does not parse is ignored, leaving the time at midnight, which Cita then
        ' treats as an all-day entry.
        If TimeSpan.TryParseExact(LimpiaCaracteres(Hora).Trim, "hh\:mm", Globalization.CultureInfo.InvariantCulture, Momento) Then Dia = Dia.Add(Momento)
        Return Dia
    End Function

    Private Function Cita(ByVal Asunto As String, ByVal Tipo As String, ByVal ID As String, ByVal Inicio As Date, ByVal Descripcion As String, ByVal Contacto As String) As Estructura_Citas
        ' EndTime is always one hour after the start. AllDay is true whenever the start falls
        ' exactly at midnight, whether the hour was "00:00" or unreadable.
        Return New Estructura_Citas With {.Subject = Asunto, .EventType = Tipo, .ID = ID, .StartTime = Inicio, .EndTime = Inicio.AddHours(1),
                                          .AllDay = (Inicio.TimeOfDay = TimeSpan.Zero), .Description = LimpiaCaracteres(Descripcion).Trim, .ContactInfo = LimpiaCaracteres(Contacto).Trim}
    End Function

    ''' <summary>
    ''' The appointments of the agency: the planned visits (Data\Visitas01.dat, not deleted nor
    ''' cancelled) and the alerts (Aviso_SiNo "SI") that the client, owner and property cards
    ''' save, each at its date and hour. EventType says whose it is: "VI", "CL", "PR" or "IN".
    ''' </summary>
    Public Function Citas_de_Visitas_y_Avisos() As List(Of Estructura_Citas)
        Dim Citas As New List(Of Estructura_Citas)
        Dim Visita As Estructura_Visitas01
        Dim Cliente As Estructura_Clientes01
        Dim Propietario As Estructura_Propietario01
        Dim Inmueble As Estructura_Inmueble01
        Dim Inicio As Date?

        ' Each FreeFile call comes after the previous FileOpen, so every call returns a different
        ' channel number.
        Dim F_Clientes As Integer = FreeFile()
        ' The record length passed is the size of the structure, so FileGet reads whole records
        ' aligned with that structure's layout.
        FileOpen(F_Clientes, RUTA_LOCAL & "\Data\Clientes01.dat", OpenMode.Random, OpenAccess.ReadWrite, OpenShare.Shared, Len(Cliente))
        Dim F_Inmuebles As Integer = FreeFile()
        FileOpen(F_Inmuebles, RUTA_LOCAL & "\Data\Inmuebles01.dat", OpenMode.Random, OpenAccess.ReadWrite, OpenShare.Shared, Len(Inmueble))
        Dim F_Propietarios As Integer = FreeFile()
        FileOpen(F_Propietarios, RUTA_LOCAL & "\Data\Propietarios01.dat", OpenMode.Random, OpenAccess.ReadWrite, OpenShare.Shared, Len(Propietario))
        Dim F_Visitas As Integer = FreeFile()
        FileOpen(F_Visitas, RUTA_LOCAL & "\Data\Visitas01.dat", OpenMode.Random, OpenAccess.ReadWrite, OpenShare.Shared, Len(Visita))

        ' The record count is the file length divided by the record length and truncated, so a
        ' trailing partial record is never read.
        For N = 1 To CInt(Int(LOF(F_Visitas) / Len(Visita)))
            FileGet(F_Visitas, Visita, N)
            Inicio = Fecha_y_Hora(Visita.Fecha_Prevista, Visita.Hora_Prevista)
            ' Deleted visits, visits marked "Anulada" and visits without a valid date never become
            ' entries.
            If Visita.BORRADO = BORRADO_SI Or Visita.Situación_Visita.Trim = "Anulada" Or Not Inicio.HasValue Then Continue For
            Dim Nombre_Cliente As String = "", Referencia_Inmueble As String = ""
            ' Val gives 0 for non-numeric text, and a number beyond the last client record fails
            ' the range check, so the lookup is skipped. The name then stays empty, giving a
            ' description such as "Visita de  al Inmueble X".
            If Val(Visita.NumReg_Cliente) > 0 And Val(Visita.NumReg_Cliente) <= LOF(F_Clientes) / Len(Cliente) Then
                FileGet(F_Clientes, Cliente, CInt(Val(Visita.NumReg_Cliente)))
                Nombre_Cliente = LimpiaCaracteres(Cliente.Nombre_Apellidos).Trim
            End If
            If Val(Visita.NumReg_Inmueble) > 0 And Val(Visita.NumReg_Inmueble) <= LOF(F_Inmuebles) / Len(Inmueble) Then
                FileGet(F_Inmuebles, Inmueble, CInt(Val(Visita.NumReg_Inmueble)))
                Referencia_Inmueble = LimpiaCaracteres(Inmueble.REFERENCIA_INMOBILIARIA).Trim
            End If
            Citas.Add(Cita("Visita", "VI", N.ToString, Inicio.Value, "Visita de " & Nombre_Cliente & " al Inmueble " & Referencia_Inmueble, Nombre_Cliente))
        Next

        For N = 1 To CInt(Int(LOF(F_Clientes) / Len(Cliente)))
            FileGet(F_Clientes, Cliente, N)
            Inicio = Fecha_y_Hora(Cliente.Aviso_Fecha, Cliente.Aviso_Hora)
            If Cliente.Aviso_SiNo = "SI" And Cliente.Borrado <> "S" And Inicio.HasValue Then Citas.Add(Cita("Aviso", "CL", N.ToString, Inicio.Value, Cliente.Aviso_Texto, Cliente.Nombre_Apellidos))
        Next
        For N = 1 To CInt(Int(LOF(F_Propietarios) / Len(Propietario)))
            FileGet(F_Propietarios, Propietario, N)
            Inicio = Fecha_y_Hora(Propietario.Aviso_Fecha, Propietario.Aviso_Hora)
            If Propietario.Aviso_SiNo = "SI" And Propietario.BORRADO <> BORRADO_SI And Inicio.HasValue Then Citas.Add(Cita("Aviso", "PR", N.ToString, Inicio.Value, Propietario.Aviso_Texto, Propietario.Nombre_Apellidos))
        Next
        For N = 1 To CInt(Int(LOF(F_Inmuebles) / Len(Inmueble)))
            FileGet(F_Inmuebles, Inmueble, N)
            Inicio = Fecha_y_Hora(Inmueble.Aviso_Fecha, Inmueble.Aviso_Hora)
            If Inmueble.Aviso_SiNo = "SI" And Inmueble.BORRADO <> BORRADO_SI And Inicio.HasValue Then Citas.Add(Cita("Aviso", "IN", N.ToString, Inicio.Value, Inmueble.Aviso_Texto, Inmueble.REFERENCIA_INMOBILIARIA))
        Next

        ' The files are closed only after all four scans, because the visit loop reads the client
        ' and property files while they are still open.
        FileClose(F_Visitas)
        FileClose(F_Propietarios)
        FileClose(F_Inmuebles)
        FileClose(F_Clientes)
        ' OrderBy is a stable sort, so entries with equal start times keep insertion order: visits
        ' first, then client, owner and property alerts.
        Return Citas.OrderBy(Function(C) C.StartTime).ToList()
    End Function

End Module
