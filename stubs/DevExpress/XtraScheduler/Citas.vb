' Stand-in for DevExpress.XtraScheduler's appointments (not DevExpress code): the storage keeps
' the appointments the program adds, and the scheduler writes those of the day it shows at their
' hour (one before the first row in the first, one after the last in the last), those of the whole
' day at its top.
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

        Private Sub Pinta_Citas(sender As Object, e As PaintEventArgs) Handles Me.Paint
            If Storage Is Nothing Then Return
            Dim alto = Math.Max(1, (ClientSize.Height - 24) \ 13)
            Dim arriba = 4
            For Each cita In Storage.Appointments.Where(Function(c) c.Start.Date = Start)
                Dim y = If(cita.AllDay, arriba, 24 + CInt(Math.Min(Math.Max(cita.Start.TimeOfDay.TotalHours - 8, 0), 12) * alto))
                If cita.AllDay Then arriba += 16
                Dim caja As New Rectangle(60, y, ClientSize.Width - 64, Math.Max(14, alto - 2))
                e.Graphics.FillRectangle(Brushes.LightSteelBlue, caja)
                e.Graphics.DrawString(cita.Start.ToString("HH:mm") & " " & cita.Subject & ": " & cita.Description, Font, Brushes.Black, caja)
            Next
        End Sub

    End Class

End Namespace
