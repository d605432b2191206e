' On load, shows the client logo when the image file exists and adds one scheduler appointment for
' each entry from Citas_de_Visitas_y_Avisos. It then opens the scheduler on today. Picking a date
' in the month calendar moves the scheduler to the start of the selected range.
Imports System.Windows.Forms.DataVisualization
Imports DevExpress.XtraScheduler

Public Class frmAgenda

    Private Sub frmAgenda_Load(sender As Object, e As EventArgs) Handles Me.Load
        If System.IO.File.Exists("C:\LorleTorCloud\LOGOTIPO.JPG") Then
            Dim fs As New System.IO.FileStream("C:\LorleTorCloud\LOGOTIPO.JPG", IO.FileMode.Open, IO.FileAccess.Read)
            Using Imagen_Leida As System.Drawing.Image = System.Drawing.Image.FromStream(fs)
                ' The image is copied into a new Bitmap so that the picture no longer depends on
                ' the stream closed below.
                Picture_LogoCliente.Image = New System.Drawing.Bitmap(Imagen_Leida)
            End Using
            fs.Close()
        End If

        ' The agenda's appointments: the planned visits and the alerts of the cards.
        For Each Cita In Citas_de_Visitas_y_Avisos()
            Dim Apunte As Appointment = SchedulerStorage1.CreateAppointment(AppointmentType.Normal)
            Apunte.Start = Cita.StartTime
            Apunte.End = Cita.EndTime
            Apunte.AllDay = Cita.AllDay
            Apunte.Subject = Cita.Subject.Trim
            Apunte.Description = Cita.Description.Trim
            ' The contact information goes into the appointment's Location field, trimmed like the
            ' subject and description.
            Apunte.Location = Cita.ContactInfo.Trim
            SchedulerStorage1.Appointments.Add(Apunte)
        Next
        Scheduler_Agenda.GoToDate(Today)
    End Sub
    Private Sub MonthCalendar1_DateSelected(sender As Object, e As DateRangeEventArgs) Handles MonthCalendar1.DateSelected
        Scheduler_Agenda.GoToDate(e.Start)
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
    End Sub
End Class
