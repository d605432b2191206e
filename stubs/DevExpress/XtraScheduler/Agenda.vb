' Stand-in for DevExpress.XtraScheduler (SchedulerControl, SchedulerStorage, TimeRuler; not
' DevExpress code): the scheduler is a plain control that draws the day it is on (Start) with its
' hours; GoToDate moves it to another day. The storage's appointments are in Citas.vb.
Imports System.ComponentModel

Namespace Global.DevExpress.XtraScheduler

    Public Class TimeRuler
    End Class

    Public Class SchedulerViewOptions
        Public ReadOnly Property TimeRulers As New List(Of TimeRuler)
    End Class

    Public Class SchedulerViews
        Public ReadOnly Property DayView As New SchedulerViewOptions
        Public ReadOnly Property WorkWeekView As New SchedulerViewOptions
    End Class

    Public Class SchedulerStorage
        Inherits Component
        Implements ISupportInitialize

        Public Sub New()
        End Sub

        Public Sub New(container As IContainer)
            If container IsNot Nothing Then container.Add(Me)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class SchedulerControl
        Inherits Control
        Implements ISupportInitialize

        Private Dia As Date = Date.Today
        Public Property Storage As SchedulerStorage
        Public ReadOnly Property Views As New SchedulerViews

        Public Sub New()
            DoubleBuffered = True
            BackColor = Color.White
        End Sub

        ''' <summary>The day shown.</summary>
        Public Property Start As Date
            Get
                Return Dia
            End Get
            Set(value As Date)
                Dia = value.Date
                Invalidate()
            End Set
        End Property

        Public Sub GoToDate(value As Date)
            Start = value
        End Sub

        ' The heading and the rows first, then (Paint) the entries over them.
        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            e.Graphics.DrawString(Dia.ToLongDateString(), Font, Brushes.Black, 4, 4)
            Dim arriba = Primera_Fila()
            Dim alto = Alto_Fila()
            For hora = 7 To 21
                Dim y = arriba + (hora - 7) * alto
                e.Graphics.DrawLine(Pens.LightGray, 0, y, ClientSize.Width, y)
                e.Graphics.DrawString(hora.ToString("00") & ":00", Font, Brushes.DimGray, 4, y + 2)
            Next
            MyBase.OnPaint(e)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace
