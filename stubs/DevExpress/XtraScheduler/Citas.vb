' Stand-in for DevExpress.XtraScheduler's appointments (not DevExpress code): the storage keeps
' the appointments the program adds, and the scheduler writes those of the day it shows: those of
' the whole day below the heading, without an hour; the others in time order at their hour (one
' before the first row in the first, one after the last in the last), or just below the line of
' the one before where they would cover it.
Namespace Global.DevExpress.XtraScheduler

    Public Enum AppointmentType
        Normal
    End Enum

    Public Class Appointment
        Public Property Start As Date
        Public Property [End] As Date
        Public Property Subject As String
        Public Property Description As String
        Public Property Location As String
        Public Property AllDay As Boolean
    End Class

    Public Class AppointmentCollection
        Inherits List(Of Appointment)
    End Class

    Partial Public Class SchedulerStorage
        Public ReadOnly Property Appointments As New AppointmentCollection

        Public Function CreateAppointment(type As AppointmentType) As Appointment
            Return New Appointment
        End Function
    End Class

    Partial Public Class SchedulerControl

        ' The day's rows (07:00 to 21:00, the hours a visit may take) start below its whole-day entries.
        Private Function Primera_Fila() As Integer
            Return 24 + If(Storage Is Nothing, 0, 16 * Storage.Appointments.Where(Function(c) c.AllDay AndAlso c.Start.Date = Start).Count())
        End Function

        Private Function Alto_Fila() As Integer
            Return Math.Max(1, (ClientSize.Height - Primera_Fila()) \ 15)
        End Function

        Private Sub Pinta_Citas(sender As Object, e As PaintEventArgs) Handles Me.Paint
            If Storage Is Nothing Then Return
            Dim del_dia = Storage.Appointments.Where(Function(c) c.Start.Date = Start).OrderBy(Function(c) c.Start)
            Dim arriba = 24
            For Each cita In del_dia.Where(Function(c) c.AllDay)
                Pinta_Cita(e.Graphics, cita.Subject & ": " & cita.Description, arriba, 14)
                arriba += 16
            Next
            ' Each of the others at its hour or, where it would cover the line of the one before, just
            ' below that line; its box reaches to the end of its hour or to the next one.
            Dim alto = Alto_Fila()
            Dim primera = Primera_Fila()
            Dim horas = del_dia.Where(Function(c) Not c.AllDay).ToList()
            Dim sitios As New List(Of Integer)
            For Each cita In horas
                Dim y = primera + CInt(Math.Min(Math.Max(cita.Start.TimeOfDay.TotalHours - 7, 0), 14) * alto)
                sitios.Add(If(sitios.Count = 0, y, Math.Max(y, sitios.Last() + 16)))
            Next
            For i = 0 To horas.Count - 1
                Dim hasta = If(i + 1 < horas.Count, Math.Min(sitios(i) + alto, sitios(i + 1)), sitios(i) + alto)
                Pinta_Cita(e.Graphics, horas(i).Start.ToString("HH:mm") & " " & horas(i).Subject & ": " & horas(i).Description, sitios(i), Math.Max(14, hasta - sitios(i) - 2))
            Next
        End Sub

        Private Sub Pinta_Cita(grafico As Graphics, texto As String, y As Integer, alto As Integer)
            Dim caja As New Rectangle(60, y, ClientSize.Width - 64, alto)
            grafico.FillRectangle(Brushes.LightSteelBlue, caja)
            grafico.DrawString(texto, Font, Brushes.Black, caja)
        End Sub

    End Class

End Namespace
